Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectKPIRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectKPI As ProjectKPIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectStartNull() As Boolean
            Return Me.IsNull(Me.tableProjectKPI.ProjectStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectStartNull()
            Me(Me.tableProjectKPI.ProjectStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableProjectKPI.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableProjectKPI.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForecastRevNull() As Boolean
            Return Me.IsNull(Me.tableProjectKPI.ForecastRevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForecastRevNull()
            Me(Me.tableProjectKPI.ForecastRevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrentRevenueNull() As Boolean
            Return Me.IsNull(Me.tableProjectKPI.CurrentRevenueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrentRevenueNull()
            Me(Me.tableProjectKPI.CurrentRevenueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingsNull() As Boolean
            Return Me.IsNull(Me.tableProjectKPI.BillingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingsNull()
            Me(Me.tableProjectKPI.BillingsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WeatherZipListRow
        Inherits Global.System.Data.DataRow
        
        Private tableWeatherZipList As WeatherZipListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWeatherZipList = CType(Me.Table,WeatherZipListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zip() As String
            Get
                Return CType(Me(Me.tableWeatherZipList.zipColumn),String)
            End Get
            Set
                Me(Me.tableWeatherZipList.zipColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WeatherAtLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableWeatherAtLocation As WeatherAtLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWeatherAtLocation = CType(Me.Table,WeatherAtLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Location() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.LocationColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecordedAt() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.RecordedAtColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.RecordedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provider() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.ProviderColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.ProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeatherInfoKey() As System.Guid
            Get
                Dim e As Object = Me(Me.tableWeatherAtLocation.WeatherInfoKeyColumn)
                If (e Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(e,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableWeatherAtLocation.WeatherInfoKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeatherLocationKey() As System.Guid
            Get
                Dim e As Object = Me(Me.tableWeatherAtLocation.WeatherLocationKeyColumn)
                If (e Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(e,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableWeatherAtLocation.WeatherLocationKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reported() As Date
            Get
                Return CType(Me(Me.tableWeatherAtLocation.ReportedColumn),Date)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.ReportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Conditions() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.ConditionsColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Visibility() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.VisibilityColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.VisibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temperature() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.TemperatureColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeelsLike() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.FeelsLikeColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.FeelsLikeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dewpoint() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.DewpointColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.DewpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HumidityPct() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.HumidityPctColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.HumidityPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WindDirection() As String
            Get
                Return CType(Me(Me.tableWeatherAtLocation.WindDirectionColumn),String)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.WindDirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wind() As Short
            Get
                Return CType(Me(Me.tableWeatherAtLocation.WindColumn),Short)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.WindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Barometer() As Decimal
            Get
                Return CType(Me(Me.tableWeatherAtLocation.BarometerColumn),Decimal)
            End Get
            Set
                Me(Me.tableWeatherAtLocation.BarometerColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocRouteTransmittalRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocRouteTransmittal As DocRouteTransmittalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocRouteTransmittal = CType(Me.Table,DocRouteTransmittalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteID() As System.Guid
            Get
                Dim e As Object = Me(Me.tableDocRouteTransmittal.RouteIDColumn)
                If (e Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(e,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.RouteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ByUser() As System.Guid
            Get
                Dim e As Object = Me(Me.tableDocRouteTransmittal.ByUserColumn)
                If (e Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(e,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.ByUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransNumber() As Integer
            Get
                Return CType(Me(Me.tableDocRouteTransmittal.TransNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.TransNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                Return CType(Me(Me.tableDocRouteTransmittal.CreatedColumn),Date)
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.CreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteTransmittal.TransStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransStatus' in table 'DocRouteTransmittal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.TransStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BinType() As String
            Get
                Return CType(Me(Me.tableDocRouteTransmittal.BinTypeColumn),String)
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.BinTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BinData() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteTransmittal.BinDataColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BinData' in table 'DocRouteTransmittal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.BinDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteTransmittal.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocRouteTransmittal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteTransmittal.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocRouteRow() As DocRouteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocRouteTransmittalLink")),DocRouteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocRouteTransmittalLink"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransStatusNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteTransmittal.TransStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransStatusNull()
            Me(Me.tableDocRouteTransmittal.TransStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBinDataNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteTransmittal.BinDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBinDataNull()
            Me(Me.tableDocRouteTransmittal.BinDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteTransmittal.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocRouteTransmittal.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectCASummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectCASummary As ProjectCASummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectCASummary = CType(Me.Table,ProjectCASummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property project() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.projectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'project' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.projectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property task() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.taskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'task' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.taskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property task_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.task_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'task_desc' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.task_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acct' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sort_num() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.sort_numColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sort_num' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.sort_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acct_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.acct_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acct_type' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.acct_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.Acct_ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Class' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.Acct_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rv_eac_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.rv_eac_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rv_eac_amt' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.rv_eac_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rv_bud_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.rv_bud_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rv_bud_amt' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.rv_bud_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rv_act_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.rv_act_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rv_act_amt' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.rv_act_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rv_com_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.rv_com_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rv_com_amt' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.rv_com_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rv_fac_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectCASummary.rv_fac_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rv_fac_amt' in table 'ProjectCASummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCASummary.rv_fac_amtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
