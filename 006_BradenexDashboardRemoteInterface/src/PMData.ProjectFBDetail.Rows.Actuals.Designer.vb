Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectFBDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OriginalUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OriginalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevisionUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.RevisionUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevisionUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.RevisionUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualToDate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualToDateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualToDate' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommittedToDate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.CommittedToDateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommittedToDate' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.CommittedToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualPY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualPYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualPY' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualPYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualPP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualPPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualPP' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualCY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualCYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualCY' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualCP' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualUnitsPY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualUnitsPYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualUnitsPY' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualUnitsPYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualUnitsPP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualUnitsPPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualUnitsPP' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualUnitsPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualUnitsCY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualUnitsCYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualUnitsCY' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualUnitsCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualUnitsCP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ActualUnitsCPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualUnitsCP' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ActualUnitsCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargesToDate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChargesToDateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChargesToDate' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChargesToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenWO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OpenWOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenWO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OpenWOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletedWO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.CompletedWOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedWO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.CompletedWOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenWOUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OpenWOUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenWOUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OpenWOUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletedWOUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.CompletedWOUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedWOUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.CompletedWOUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorName() As String
            Get
                Return CType(Me(Me.tableProjectFBDetail.VendorNameColumn),String)
            End Get
            Set
                Me(Me.tableProjectFBDetail.VendorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OriginalSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalSC' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OriginalSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedSCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ApprovedSCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedSCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ApprovedSCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingSCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingSCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingSCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingSCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotentialSCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PotentialSCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PotentialSCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PotentialSCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.SCPayReqRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCPayReqRetention' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.SCPayReqRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.SCPayReqTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCPayReqTotal' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.SCPayReqTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.SCPayReqPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCPayReqPaid' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.SCPayReqPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPPRRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.SCPPRRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCPPRRetention' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.SCPPRRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingPayAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingPayAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingPayAmount' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingPayAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCRemainingPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.SCRemainingPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCRemainingPay' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.SCRemainingPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorFTC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorFTCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorFTC' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorFTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorPercentComplete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorPercentCompleteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorPercentComplete' in table 'ProjectFBDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorPercentCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorFAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorFACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorFAC' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorFACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorFACUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorFACUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorFACUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorFACUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTDRevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.BTDRevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTDRevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.BTDRevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChildCnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChildCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChildCnt' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChildCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastPosting() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.LastPostingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPosting' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.LastPostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.NotesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
