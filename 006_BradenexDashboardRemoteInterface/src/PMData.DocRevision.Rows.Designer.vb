Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocRevisionRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocRevision As DocRevisionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.SMRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMRetention' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.SMRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostImpact() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.CostImpactColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostImpact' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.CostImpactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RangeFrom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.RangeFromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeFrom' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.RangeFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RangeThru() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.RangeThruColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeThru' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.RangeThruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bond() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.BondColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bond' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.BondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BondRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.BondRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondRate' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.BondRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Segment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.SegmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Segment' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.SegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subsegment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.SubsegmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subsegment' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.SubsegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DraftNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.DraftNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DraftNumber' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.DraftNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchProject() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.ArchProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArchProject' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.ArchProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxID' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxHandling() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.TaxHandlingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxHandling' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.TaxHandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.InPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InPeriod' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.InPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.NoteAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteA' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.NoteAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.NoteBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteB' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.NoteBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteEML() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.NoteEMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoteEML' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.NoteEMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.EmailSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailSubject' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.EmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csAmount' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csValue' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csQty' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNumber' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csDate' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csWhen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csWhenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csWhen' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString016() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString016' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString030() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString030Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString030' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString040() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString040Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString040' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString040Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString050() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString050Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString050' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString060() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString060Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString060' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString080() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString080Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString080' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString080Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString100() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString100' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString120() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString120' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString240() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csString240Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString240' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csString240Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNote' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csCode' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csContactKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csContactKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csContactKey' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csContactKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocRevision.csKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csKey' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRevision.csKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCheck() As Boolean
            Get
                Return CType(Me(Me.tableDocRevision.csCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocRevision.csCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csFlag() As Boolean
            Get
                Return CType(Me(Me.tableDocRevision.csFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocRevision.csFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
