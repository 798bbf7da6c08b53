Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class DocMasterDetailRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayControlNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.PayControlColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayControlNull()
            Me(Me.tableDocMasterDetail.PayControlColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.UpdateTSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocMasterDetail.UpdateTSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromUserNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.FromUserColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromUserNull()
            Me(Me.tableDocMasterDetail.FromUserColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxStageNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.MaxStageColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxStageNull()
            Me(Me.tableDocMasterDetail.MaxStageColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrentSeqNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.CurrentSeqColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrentSeqNull()
            Me(Me.tableDocMasterDetail.CurrentSeqColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTDKeyMapKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.TDKeyMapKeyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTDKeyMapKeyNull()
            Me(Me.tableDocMasterDetail.TDKeyMapKeyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEditUserNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.EditUserColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEditUserNull()
            Me(Me.tableDocMasterDetail.EditUserColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComplianceInfoNull() As Boolean
            Return Me.IsNull(Me.tableDocMasterDetail.ComplianceInfoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComplianceInfoNull()
            Me(Me.tableDocMasterDetail.ComplianceInfoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocPostingRows() As DocPostingRow()
            If (Me.Table.ChildRelations("DocMasterDetailPostings") Is Nothing) Then
                Return New DocPostingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetailPostings")),DocPostingRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocSingleUserRows() As DocSingleUserRow()
            If (Me.Table.ChildRelations("DocMasterDetail_DocSingleUser") Is Nothing) Then
                Return New DocSingleUserRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetail_DocSingleUser")),DocSingleUserRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocSessionRows() As DocSessionRow()
            If (Me.Table.ChildRelations("DocMasterDetail_DocSession") Is Nothing) Then
                Return New DocSessionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetail_DocSession")),DocSessionRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocAlertRows() As DocAlertRow()
            If (Me.Table.ChildRelations("DocMasterAlerts") Is Nothing) Then
                Return New DocAlertRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterAlerts")),DocAlertRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocRevisionListRows() As DocRevisionListRow()
            If (Me.Table.ChildRelations("DocDetailRevisionList") Is Nothing) Then
                Return New DocRevisionListRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocDetailRevisionList")),DocRevisionListRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocRevisionRows() As DocRevisionRow()
            If (Me.Table.ChildRelations("DocDetailRevision") Is Nothing) Then
                Return New DocRevisionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocDetailRevision")),DocRevisionRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocComplianceRows() As DocComplianceRow()
            If (Me.Table.ChildRelations("DocMasterDetailDocCompliance") Is Nothing) Then
                Return New DocComplianceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetailDocCompliance")),DocComplianceRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocMeetingAttendeeRows() As DocMeetingAttendeeRow()
            If (Me.Table.ChildRelations("DocMasterDetailDocMeetingAttendee") Is Nothing) Then
                Return New DocMeetingAttendeeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetailDocMeetingAttendee")),DocMeetingAttendeeRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocAddrRows() As DocAddrRow()
            If (Me.Table.ChildRelations("DocMasterDetailDocAddr") Is Nothing) Then
                Return New DocAddrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetailDocAddr")),DocAddrRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocDatesRows() As DocDatesRow()
            If (Me.Table.ChildRelations("DocMasterDates") Is Nothing) Then
                Return New DocDatesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDates")),DocDatesRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocRouteRows() As DocRouteRow()
            If (Me.Table.ChildRelations("DocMasterRoute") Is Nothing) Then
                Return New DocRouteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterRoute")),DocRouteRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocAttachedFileRows() As DocAttachedFileRow()
            If (Me.Table.ChildRelations("DocMasterAttachedFiles") Is Nothing) Then
                Return New DocAttachedFileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterAttachedFiles")),DocAttachedFileRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocInstructionRows() As DocInstructionRow()
            If (Me.Table.ChildRelations("DocMasterDetailDocInstruction") Is Nothing) Then
                Return New DocInstructionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocMasterDetailDocInstruction")),DocInstructionRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocAttachedFileRow
        Inherits DataRow
        
        Private tableDocAttachedFile As DocAttachedFileDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocAttachedFile = CType(Me.Table,DocAttachedFileDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocAttachKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAttachedFile.DocAttachKeyColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAttachedFile.DocAttachKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAttachedFile.DocMasterKeyColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAttachedFile.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocKey() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.DocKeyColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocKey' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.DocKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachedDocMaster() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.AttachedDocMasterColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AttachedDocMaster' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.AttachedDocMasterColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinkedItemKey() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.LinkedItemKeyColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LinkedItemKey' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.LinkedItemKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachedItemNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.AttachedItemNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AttachedItemNumber' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.AttachedItemNumberColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.NoteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Note' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.NoteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromUser() As System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAttachedFile.FromUserColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAttachedFile.FromUserColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromRouteID() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.FromRouteIDColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FromRouteID' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.FromRouteIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                Return CType(Me(Me.tableDocAttachedFile.CreatedColumn),Date)
            End Get
            Set
                Me(Me.tableDocAttachedFile.CreatedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachedRevID() As Short
            Get
                Return CType(Me(Me.tableDocAttachedFile.AttachedRevIDColumn),Short)
            End Get
            Set
                Me(Me.tableDocAttachedFile.AttachedRevIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessLevel() As String
            Get
                Return CType(Me(Me.tableDocAttachedFile.AccessLevelColumn),String)
            End Get
            Set
                Me(Me.tableDocAttachedFile.AccessLevelColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailRoute() As String
            Get
                Return CType(Me(Me.tableDocAttachedFile.MailRouteColumn),String)
            End Get
            Set
                Me(Me.tableDocAttachedFile.MailRouteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachSeq() As Integer
            Get
                Return CType(Me(Me.tableDocAttachedFile.AttachSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableDocAttachedFile.AttachSeqColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.UpdateTSColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTS' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.UpdateTSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocReference() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.DocReferenceColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocReference' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.DocReferenceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CatType() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.CatTypeColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CatType' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CatTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.StatusColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Status' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostImpact() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.CostImpactColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostImpact' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CostImpactColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResponsibleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.ResponsibleNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ResponsibleName' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.ResponsibleNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RelationshipType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAttachedFile.RelationshipTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RelationshipType' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.RelationshipTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerKey() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocAttachedFile.ContainerKeyColumn)
                    If (value Is Nothing) Then
                        Dim defaultGuid As System.Guid = New System.Guid()
                        Return defaultGuid
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ContainerKey' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.ContainerKeyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
