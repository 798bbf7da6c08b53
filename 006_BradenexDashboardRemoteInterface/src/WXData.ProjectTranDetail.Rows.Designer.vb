Option Strict Off
Option Explicit On

Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectTranDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lupd_prog() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.lupd_progColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lupd_prog' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.lupd_progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lupd_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.lupd_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lupd_user' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.lupd_userColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pjt_entity() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.pjt_entityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pjt_entity' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.pjt_entityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property post_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.post_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'post_date' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.post_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property project() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'project' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subcontract() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.SubcontractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcontract' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.SubcontractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property system_cd() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.system_cdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system_cd' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.system_cdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trans_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.trans_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_date' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.trans_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_commentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_comment' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_commentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id01() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id01' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id02() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id02' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id03() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id03' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id04() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id04' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id05() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id05' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id06() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id06' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id07() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id07' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id08() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id08Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id08' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id09() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id09Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id09' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id10' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id23() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id23' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id24() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id24' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id25() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id25' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id26() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id26' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id27() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id27' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id28' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id29() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id29Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id29' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id30() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id30Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id30' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id31() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id31' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id32() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id32Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_id32' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tr_status' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unit_of_measure() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.unit_of_measureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_of_measure' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.unit_of_measureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property units() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.unitsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'units' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.unitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.user1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user1' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.user1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.user2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user2' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.user2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.user3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user3' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.user3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.user4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user4' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.user4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendor_num() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.vendor_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor_num' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.vendor_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voucher_line() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.voucher_lineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'voucher_line' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.voucher_lineColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
