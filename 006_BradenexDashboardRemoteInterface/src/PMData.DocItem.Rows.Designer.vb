Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Author() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.AuthorColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Author' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.AuthorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableDocItem.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableDocItem.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrawingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.DrawingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawingNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.DrawingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevisionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.RevisionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevisionNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.RevisionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paragraph() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ParagraphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paragraph' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ParagraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specification() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SpecificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specification' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SpecificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ItemStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemStatus' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ItemStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ItemSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSource' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ItemSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemSubtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ItemSubtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSubtype' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ItemSubtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Drawings() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.DrawingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drawings' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.DrawingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Samples() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SamplesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Samples' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SamplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductData() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ProductDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductData' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ProductDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestReport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.TestReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestReport' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.TestReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MixDesign() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.MixDesignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDesign' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.MixDesignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Schedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schedule' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FieldMockup() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.FieldMockupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldMockup' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.FieldMockupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Guarantee() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.GuaranteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Guarantee' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.GuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Certification() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.CertificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Certification' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.CertificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Evaluation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.EvaluationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Evaluation' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.EvaluationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceItemNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SourceItemNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceItemNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SourceItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceInitialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SourceInitialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceInitialNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SourceInitialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchitectInitialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ArchitectInitialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArchitectInitialNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ArchitectInitialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchitectItemNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ArchitectItemNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArchitectItemNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ArchitectItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOVLineNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SOVLineNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOVLineNumber' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SOVLineNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Manufacturer' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplier' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevenueEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.RevenueEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevenueEntity' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.RevenueEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stage() As Short
            Get
                Return CType(Me(Me.tableDocItem.StageColumn),Short)
            End Get
            Set
                Me(Me.tableDocItem.StageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CWRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.CWRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CWRetention' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.CWRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SMRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMRetention' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SMRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalEstimate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.OriginalEstimateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalEstimate' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.OriginalEstimateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalQuote() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.OriginalQuoteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalQuote' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.OriginalQuoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ItemQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemQuantity' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billable() As Boolean
            Get
                Return CType(Me(Me.tableDocItem.BillableColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocItem.BillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Started() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.StartedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Started' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.StartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.SubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Requested() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.RequestedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Requested' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.RequestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Received() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItem.ReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Received' in table 'DocItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItem.ReceivedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
