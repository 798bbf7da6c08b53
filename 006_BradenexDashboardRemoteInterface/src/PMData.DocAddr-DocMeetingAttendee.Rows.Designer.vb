Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocAddrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableDocAddr.EmailColumn),String)
            End Get
            Set
                Me(Me.tableDocAddr.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactProject() As String
            Get
                Return CType(Me(Me.tableDocAddr.ContactProjectColumn),String)
            End Get
            Set
                Me(Me.tableDocAddr.ContactProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleName() As String
            Get
                Return CType(Me(Me.tableDocAddr.RoleNameColumn),String)
            End Get
            Set
                Me(Me.tableDocAddr.RoleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableDocAddr.TitleColumn),String)
            End Get
            Set
                Me(Me.tableDocAddr.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseSource() As Boolean
            Get
                Return CType(Me(Me.tableDocAddr.UseSourceColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAddr.UseSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocAddr.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocAddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAddr.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterDetailRow() As DocMasterDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocMasterDetailDocAddr")),DocMasterDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocMasterDetailDocAddr"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocAddr.UserKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserKeyNull()
            Me(Me.tableDocAddr.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableDocAddr.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPhoneNull()
            Me(Me.tableDocAddr.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocAddr.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocAddr.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocMeetingAttendeeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocMeetingAttendee As DocMeetingAttendeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocMeetingAttendee = CType(Me.Table,DocMeetingAttendeeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttendeeKey() As System.Guid
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.AttendeeKeyColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.AttendeeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As System.Guid
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.DocMasterKeyColumn),System.Guid)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.UserKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinkedItemKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.LinkedItemKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkedItemKey' in table 'DocMeetingAttendee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.LinkedItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttendeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.AttendeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttendeeName' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.AttendeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Purpose() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.PurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Purpose' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.PurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csAmount' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csValue' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csQty' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNumber' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Resolved() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.ResolvedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resolved' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.ResolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csDate' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csWhen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csWhenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csWhen' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString016() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString016' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString030() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString030Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString030' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString040() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString040Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString040' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString040Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString050() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString050Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString050' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString060() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString060Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString060' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString080() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString080Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString080' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString080Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString100() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString100' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString120() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString120' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString240() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csString240Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString240' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csString240Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNote' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csCode' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csContactKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csContactKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csContactKey' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csContactKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMeetingAttendee.csKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csKey' in table 'DocMeetingAttendee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Present() As Boolean
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.PresentColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.PresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRegular() As Boolean
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.IsRegularColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.IsRegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCheck() As Boolean
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.csCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csFlag() As Boolean
            Get
                Return CType(Me(Me.tableDocMeetingAttendee.csFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMeetingAttendee.csFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
