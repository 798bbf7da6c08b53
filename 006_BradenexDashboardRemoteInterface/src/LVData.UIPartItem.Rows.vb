' Provides typed access to one row of the UIPartItem table in the LVData DataSet, exposing each
' column as a String, Integer, Short or Boolean property. Every getter reads the cell through the
' DataRow indexer, using the column object held by the row's typed table, and converts it with
' CType. Most getters turn the InvalidCastException that a DBNull cell causes into a
' StrongTypingException naming the column. For that reason callers test the matching IsXNull
' function before reading a nullable column, and use SetXNull to clear one. UIPartRow moves to the
' parent row through the relation named UIPartItems.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UIPartItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the DisplayItem column as a String. Because the read goes through the
        ''' DataRow indexer, it returns the proposed value while the row is inside BeginEdit and the
        ''' current value otherwise. Reading any column of a row marked Deleted throws
        ''' DeletedRowInaccessibleException before the cast is reached. DebuggerNonUserCode makes
        ''' the debugger step over this accessor by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayItem() As String
            Get
                ' The Try wraps only the cast, because the InvalidCastException from converting
                ' DBNull is the only signal this getter uses to detect a null cell. For example,
                ' after SetDisplayItemNull, reading DisplayItem throws StrongTypingException while
                ' IsDisplayItemNull returns True.
                Try 
                    ' CType from Object goes through the Visual Basic runtime conversion rules. A
                    ' cell that already holds a String comes back unchanged, but DBNull cannot be
                    ' converted to String.
                    Return CType(Me(Me.tableUIPartItem.DisplayItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the inner exception, so the failed conversion
                    ' stays visible in a stack trace. The message always blames DBNull, whatever
                    ' made the cast fail.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayItem' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. If the value cannot be stored as the column's data type, the indexer
                ' throws ArgumentException.
                Me(Me.tableUIPartItem.DisplayItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as DisplayItem, for the DataMember column. Its null test and
        ''' clearing method are IsDataMemberNull and SetDataMemberNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataMember() As String
            Get
                Try 
                    ' Passing the DataColumn object, rather than the column name, lets the indexer
                    ' reach the cell without a name lookup on each access.
                    Return CType(Me(Me.tableUIPartItem.DataMemberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataMember' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the row is attached to its table, Unchanged, and not inside BeginEdit, this
                ' assignment changes its RowState to Modified. That change is what makes the row
                ' count as changed in GetChanges.
                Me(Me.tableUIPartItem.DataMemberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DataField column. Test it with IsDataFieldNull before reading
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataField() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DataFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are fixed text. If the column is
                    ' renamed, this message has to be edited along with the property.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataField' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DataFieldColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultLabel column. A DBNull cell raises StrongTypingException
        ''' here rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultLabel' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultLabelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultFormat column. The getter hands back the stored text as
        ''' it is and does not parse or apply it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultFormat' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultFormatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultLookup column. Clear it with SetDefaultLookupNull;
        ''' assigning a value here does not clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultLookup() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultLookupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultLookup' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultLookupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultDV column, with the same DBNull-to-StrongTypingException
        ''' translation as the other String columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultDV() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultDVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultDV' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultDVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultDependsOn column. The value is held as plain text, and
        ''' this row does not resolve it against other rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultDependsOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultDependsOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultDependsOn' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultDependsOnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultCSS column. Its null test and clearing method are
        ''' IsDefaultCSSNull and SetDefaultCSSNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultCSS() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultCSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultCSS' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultCSSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultPlaceholder column. Read it only after
        ''' IsDefaultPlaceholderNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultPlaceholder() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultPlaceholderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultPlaceholder' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultPlaceholderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultValidation column. The row stores the text only and
        ''' evaluates nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultValidation' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultValidationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultFilter column, with the usual StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultFilter() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultFilterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultFilter' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultFilterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SortFlag is typed as String, not Boolean or Integer. Any comparison made with it here is
        ''' therefore a text comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.SortFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortFlag' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.SortFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the GuideImage column. Check IsGuideImageNull first, because a
        ''' DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuideImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.GuideImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuideImage' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.GuideImageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultAction column, following the same get and set pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultAction' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultActionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the DefaultHelpText column. IsDefaultHelpTextNull is its null test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultHelpText() As String
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultHelpTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultHelpText' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultHelpTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for the DefaultSeq column. If the cell held a numeric string such as
        ''' "7", the runtime conversion would return 7. DBNull still fails with
        ''' InvalidCastException, which the Catch turns into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultSeq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultSeqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSeq' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultSeqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for the DefaultWidth column. Only the DBNull case is caught and
        ''' rewrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultWidth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultWidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultWidth' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultWidthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaxLen converts to Short, whose range is -32768 to 32767. If the stored object were a
        ''' wider number outside that range, CType would raise OverflowException, and this Catch
        ''' does not translate it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxLen() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.MaxLenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxLen' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.MaxLenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for the DefaultVisible column. Under the runtime conversion rules a
        ''' stored number maps 0 to False and any other value to True, so 5 would read as True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultVisible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.DefaultVisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultVisible' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.DefaultVisibleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for the IsRO column. A DBNull cell throws StrongTypingException instead
        ''' of reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.IsROColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRO' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.IsROColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for the ViaUI column, with the same DBNull handling as DefaultVisible
        ''' and IsRO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ViaUI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.ViaUIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ViaUI' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.ViaUIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other properties, this getter has no Try. A DBNull cell in wxbUI therefore
        ''' surfaces as a plain InvalidCastException, and handlers that catch StrongTypingException
        ''' will not see it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wxbUI() As Boolean
            Get
                Return CType(Me(Me.tableUIPartItem.wxbUIColumn),Boolean)
            End Get
            Set
                Me(Me.tableUIPartItem.wxbUIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor for the UIFlags column. The whole stored number is returned without
        ''' interpreting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UIFlags() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUIPartItem.UIFlagsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UIFlags' in table 'UIPartItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUIPartItem.UIFlagsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Links this item to its parent row through the relation named UIPartItems, matching this
        ''' row's child key columns against the parent table's key columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UIPartRow() As UIPartRow
            Get
                ' The relation is looked up by name on every access. GetParentRow returns Nothing
                ' when no parent row has a matching key, so callers check for Nothing before using
                ' the result.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("UIPartItems")),UIPartRow)
            End Get
            Set
                ' SetParentRow copies the key values of the given parent into this row's child key
                ' columns of that relation. Assigning a different UIPartRow therefore moves this
                ' item under that part.
                Me.SetParentRow(value, Me.Table.ParentRelations("UIPartItems"))
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for the ItemType column. IsNull compares the cell with DBNull rather than
        ''' converting it, so it never throws for a null cell the way the typed getters do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsItemTypeNull() As Boolean
            ' The column object comes from the typed table, which keeps this check consistent with
            ' the column the accessors read.
            Return Me.IsNull(Me.tableUIPartItem.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetItemTypeNull()
            ' Convert.DBNull is the DBNull.Value singleton. Writing it through the indexer raises
            ' the column change events, and a column with AllowDBNull set to False rejects it with
            ' NoNullAllowedException.
            Me(Me.tableUIPartItem.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when DisplayItem holds DBNull. Call it before the DisplayItem getter to
        ''' avoid StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayItemNull() As Boolean
            Return Me.IsNull(Me.tableUIPartItem.DisplayItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayItemNull()
            ' After this call, DisplayItem throws until a new value is assigned. On an attached
            ' Unchanged row the row becomes Modified, as with any other write.
            Me(Me.tableUIPartItem.DisplayItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataMemberNull() As Boolean
            ' Guards the DataMember getter: True means that reading DataMember would throw.
            Return Me.IsNull(Me.tableUIPartItem.DataMemberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataMemberNull()
            ' Clears DataMember to DBNull, the only state the DataMember getter turns into an
            ' exception.
            Me(Me.tableUIPartItem.DataMemberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataFieldNull() As Boolean
            ' Guards the DataField getter in the same way.
            Return Me.IsNull(Me.tableUIPartItem.DataFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataFieldNull()
            ' Stores DBNull in DataField. Re-assigning the property restores a value.
            Me(Me.tableUIPartItem.DataFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultLabelNull() As Boolean
            ' Tests DefaultLabel for DBNull before it is read.
            Return Me.IsNull(Me.tableUIPartItem.DefaultLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultLabelNull()
            ' Clears DefaultLabel. The row's original version still keeps the earlier value until
            ' AcceptChanges runs.
            Me(Me.tableUIPartItem.DefaultLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultFormatNull() As Boolean
            ' Tests DefaultFormat for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultFormatNull()
            ' Clears DefaultFormat to DBNull through the indexer, so the column change events
            ' fire.
            Me(Me.tableUIPartItem.DefaultFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultLookupNull() As Boolean
            ' Tests DefaultLookup for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultLookupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultLookupNull()
            ' Clears DefaultLookup to DBNull.
            Me(Me.tableUIPartItem.DefaultLookupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultDVNull() As Boolean
            ' Tests DefaultDV for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultDVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultDVNull()
            ' Clears DefaultDV to DBNull.
            Me(Me.tableUIPartItem.DefaultDVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultDependsOnNull() As Boolean
            ' Tests DefaultDependsOn for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultDependsOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultDependsOnNull()
            ' Clears DefaultDependsOn to DBNull.
            Me(Me.tableUIPartItem.DefaultDependsOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultCSSNull() As Boolean
            ' Tests DefaultCSS for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultCSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultCSSNull()
            ' Clears DefaultCSS to DBNull.
            Me(Me.tableUIPartItem.DefaultCSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultPlaceholderNull() As Boolean
            ' Tests DefaultPlaceholder for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultPlaceholderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultPlaceholderNull()
            ' Clears DefaultPlaceholder to DBNull.
            Me(Me.tableUIPartItem.DefaultPlaceholderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultValidationNull() As Boolean
            ' Tests DefaultValidation for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultValidationNull()
            ' Clears DefaultValidation to DBNull.
            Me(Me.tableUIPartItem.DefaultValidationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultFilterNull() As Boolean
            ' Tests DefaultFilter for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultFilterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultFilterNull()
            ' Clears DefaultFilter to DBNull.
            Me(Me.tableUIPartItem.DefaultFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortFlagNull() As Boolean
            ' Tests SortFlag for DBNull. A cell holding text, whatever its content, returns False.
            Return Me.IsNull(Me.tableUIPartItem.SortFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortFlagNull()
            ' Clears SortFlag to DBNull.
            Me(Me.tableUIPartItem.SortFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGuideImageNull() As Boolean
            ' Tests GuideImage for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.GuideImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGuideImageNull()
            ' Clears GuideImage to DBNull.
            Me(Me.tableUIPartItem.GuideImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultActionNull() As Boolean
            ' Tests DefaultAction for DBNull.
            Return Me.IsNull(Me.tableUIPartItem.DefaultActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultActionNull()
            ' Clears DefaultAction to DBNull.
            Me(Me.tableUIPartItem.DefaultActionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultHelpTextNull() As Boolean
            ' Tests DefaultHelpText for DBNull, which is the state that makes the DefaultHelpText
            ' getter throw StrongTypingException.
            Return Me.IsNull(Me.tableUIPartItem.DefaultHelpTextColumn)
        End Function
        
    End Class
    
End Class
