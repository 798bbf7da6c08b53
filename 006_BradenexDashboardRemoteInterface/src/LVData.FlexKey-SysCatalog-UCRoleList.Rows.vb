' Gives typed read and write access to the cells of four row kinds in the LVData data set: flex
' key items, flex key segment info, catalog entries and role list entries. Each row class keeps a
' reference to its owning typed table and passes that table's column objects to the DataRow
' indexer, converting the stored Object to the property's declared type. Where a getter is wrapped
' in Try, a DBNull cell becomes a StrongTypingException, and for most such columns an IsXNull test
' and a SetXNull writer are paired with it. Callers are expected to test IsXNull before reading.
' Getters without the Try expect a value in every row, and a DBNull there surfaces as a plain
' InvalidCastException. Option Strict Off lets each CType from Object be resolved at run time.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FlexKeyItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table whose column objects every property and null helper below index by,
        ''' so each member of this row class depends on this reference not being Nothing.
        ''' </summary>
        Private tableFlexKeyItem As FlexKeyItemDataTable
        
        ''' <summary>
        ''' MaxSegments is read by casting the raw cell to Integer. When the cell holds a number
        ''' such as 5, the getter returns 5. When it holds DBNull, the cast fails and the caller
        ''' receives the StrongTypingException below instead of a zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxSegments() As Integer
            Get
                ' The Try is needed because CType cannot convert DBNull.Value to Integer, and the
                ' InvalidCastException it raises is how a null cell shows up here.
                Try 
                    Return CType(Me(Me.tableFlexKeyItem.MaxSegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The failure is rewrapped with a column-specific message and the original
                    ' exception is kept as the inner exception. The message assumes DBNull, but
                    ' any stored value that fails the cast ends up here too.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSegments' in table 'FlexKeyItem' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer with the column object lets DataRow apply its own
                ' checks against the column's type and constraints and record the change in the
                ' row's state, instead of bypassing them.
                Me(Me.tableFlexKeyItem.MaxSegmentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a cell holding 40 returns 40, while a DBNull cell throws a
        ''' StrongTypingException naming MaxLength. Call IsMaxLengthNull first when the value may be
        ''' absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxLength() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyItem.MaxLengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxLength' in table 'FlexKeyItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyItem.MaxLengthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null AllowEdit does not read as False; it throws. Code that wants to treat a missing
        ''' value as not editable has to check IsAllowEditNull itself and choose the default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowEdit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyItem.AllowEditColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowEdit' in table 'FlexKeyItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyItem.AllowEditColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull with the column object reports whether the current value is DBNull. Use
        ''' this as the guard before reading MaxSegments, since that getter throws rather than
        ''' returning a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxSegmentsNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyItem.MaxSegmentsColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, the same object as DBNull.Value, rather than zero. Afterwards
        ''' IsMaxSegmentsNull returns True, and reading MaxSegments throws until a number is written
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxSegmentsNull()
            Me(Me.tableFlexKeyItem.MaxSegmentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxLengthNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyItem.MaxLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxLengthNull()
            ' Clearing MaxLength this way is distinct from setting it to 0: a 0 reads back
            ' normally, while DBNull makes the getter throw.
            Me(Me.tableFlexKeyItem.MaxLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAllowEditNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyItem.AllowEditColumn)
        End Function
        
        ''' <summary>
        ''' After this call AllowEdit is neither True nor False: IsAllowEditNull reports True and
        ''' the AllowEdit getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAllowEditNull()
            Me(Me.tableFlexKeyItem.AllowEditColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FlexKeyInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, filled once in the constructor so each property can reach its typed
        ''' column without casting Me.Table on every access.
        ''' </summary>
        Private tableFlexKeyInfo As FlexKeyInfoDataTable
        
        ''' <summary>
        ''' The constructor is Friend because rows are built by their DataTable through a
        ''' DataRowBuilder rather than by callers. Me.Table is usable as soon as MyBase.New returns,
        ''' which is why the cast can follow directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the builder belongs to a table of another type, this cast throws
            ' InvalidCastException and no row is created.
            Me.tableFlexKeyInfo = CType(Me.Table,FlexKeyInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no Try here, so the getter expects a Guid in every row. A DBNull cell raises a
        ''' bare InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlexSegmentKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableFlexKeyInfo.FlexSegmentKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFlexKeyInfo.FlexSegmentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlexName() As String
            Get
                ' VB's conversion of DBNull to String fails, so a null FlexName throws
                ' InvalidCastException straight from this line, unwrapped.
                Return CType(Me(Me.tableFlexKeyInfo.FlexNameColumn),String)
            End Get
            Set
                Me(Me.tableFlexKeyInfo.FlexNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SegNumber is a Short. The Object in the cell is converted to Short at run time, and a
        ''' DBNull cell is reported as a StrongTypingException naming SegNumber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegNumber' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegName' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SegLen follows the same pattern as SegNumber: a Short read that throws on DBNull and is
        ''' paired with IsSegLenNull and SetSegLenNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegLen() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegLenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegLen' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegLenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For the string columns SegMaskType, SegLookup and SegValues, an empty string is a real
        ''' value and reads back as empty. Only DBNull makes these getters throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegMaskType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegMaskTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegMaskType' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegMaskTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegLookup() As String
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegLookupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegLookup' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegLookupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SegValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableFlexKeyInfo.SegValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegValues' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.SegValuesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Byte() is a reference cast, not a conversion. The cell must already hold a byte
        ''' array, so DBNull and any other stored type both end in the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    ' The array returned is whatever object the cell holds, so any change made to
                    ' it is not routed through the indexer the way the setter's writes are.
                    Return CType(Me(Me.tableFlexKeyInfo.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'FlexKeyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFlexKeyInfo.UpdateTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the SegNumber cell for DBNull without raising an exception, so callers can branch
        ''' before touching the throwing getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegNumberNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyInfo.SegNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegNumberNull()
            ' Writing DBNull marks SegNumber as absent, which reads differently from 0:
            ' IsSegNumberNull becomes True and the getter throws until a number is stored again.
            Me(Me.tableFlexKeyInfo.SegNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegNameNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyInfo.SegNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegNameNull()
            ' Clearing SegName stores DBNull rather than an empty string, so IsSegNameNull reports
            ' True and reading SegName throws.
            Me(Me.tableFlexKeyInfo.SegNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegLenNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyInfo.SegLenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegLenNull()
            Me(Me.tableFlexKeyInfo.SegLenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegMaskTypeNull() As Boolean
            ' Only DBNull counts as null here. A segment mask type stored as an empty string
            ' returns False.
            Return Me.IsNull(Me.tableFlexKeyInfo.SegMaskTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegMaskTypeNull()
            Me(Me.tableFlexKeyInfo.SegMaskTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegLookupNull() As Boolean
            ' Guards SegLookup the same way: True means the getter would throw on the next read.
            Return Me.IsNull(Me.tableFlexKeyInfo.SegLookupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegLookupNull()
            Me(Me.tableFlexKeyInfo.SegLookupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSegValuesNull() As Boolean
            Return Me.IsNull(Me.tableFlexKeyInfo.SegValuesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSegValuesNull()
            ' Sets SegValues to DBNull through the indexer, so the change is tracked on the row
            ' like any other write.
            Me(Me.tableFlexKeyInfo.SegValuesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            ' Test UpdateTS with this before reading it, since the property throws on DBNull
            ' instead of returning Nothing or an empty array.
            Return Me.IsNull(Me.tableFlexKeyInfo.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            ' After this call IsUpdateTSNull returns True and reading UpdateTS throws until a byte
            ' array is assigned again.
            Me(Me.tableFlexKeyInfo.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SysCatalogRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference cached by the constructor below, from which TableIDColumn and the
        ''' other columns are reached.
        ''' </summary>
        Private tableSysCatalog As SysCatalogDataTable
        
        ''' <summary>
        ''' This mirrors the other row constructors: the DataRowBuilder supplies the owning table,
        ''' which is cast once and stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSysCatalog = CType(Me.Table,SysCatalogDataTable)
        End Sub
        
        ''' <summary>
        ''' TableID is a column value of this row, not an identifier of the DataTable that owns it.
        ''' With no Try, a DBNull cell throws an unwrapped InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TableID() As Integer
            Get
                Return CType(Me(Me.tableSysCatalog.TableIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSysCatalog.TableIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TableName here is a column value, not the owning DataTable's TableName. Reading
        ''' Me.Table.TableName instead gives a different result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TableName() As String
            Get
                Return CType(Me(Me.tableSysCatalog.TableNameColumn),String)
            End Get
            Set
                Me(Me.tableSysCatalog.TableNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LongName may hold DBNull. Check IsLongNameNull first, or the getter throws a
        ''' StrongTypingException naming LongName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysCatalog.LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongName' in table 'SysCatalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysCatalog.LongNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TableDescr follows the same nullable string pattern. An empty description reads back as
        ''' an empty string, and only DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TableDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysCatalog.TableDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableDescr' in table 'SysCatalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysCatalog.TableDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLongNameNull() As Boolean
            ' DataRow.IsNull with the column object, used as the guard for the LongName getter.
            Return Me.IsNull(Me.tableSysCatalog.LongNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLongNameNull()
            ' Clears LongName by storing DBNull, which later reads treat as absent rather than
            ' empty.
            Me(Me.tableSysCatalog.LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTableDescrNull() As Boolean
            ' Returns True when TableDescr is DBNull, meaning the TableDescr getter would throw.
            Return Me.IsNull(Me.tableSysCatalog.TableDescrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTableDescrNull()
            ' After this call IsTableDescrNull is True until a string is assigned.
            Me(Me.tableSysCatalog.TableDescrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UCRoleListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference set in the constructor, through which every role list property and
        ''' null helper below reaches its column.
        ''' </summary>
        Private tableUCRoleList As UCRoleListDataTable
        
        ''' <summary>
        ''' This follows the same construction path as the other row classes. The cast gives access
        ''' to UCRoleKeyColumn and the rest without a per-call cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUCRoleList = CType(Me.Table,UCRoleListDataTable)
        End Sub
        
        ''' <summary>
        ''' UCRoleKey is read without a null guard, so every row is expected to hold a Guid here.
        ''' DBNull fails the cast directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UCRoleKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableUCRoleList.UCRoleKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableUCRoleList.UCRoleKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guid is a value type, so a missing ReportsTo cannot come back as Nothing or as an empty
        ''' Guid. The getter throws, and IsReportsToNull is how callers tell an absent value apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportsTo() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.ReportsToColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportsTo' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.ReportsToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleName() As String
            Get
                ' RoleName has no null guard. A DBNull cell fails the String conversion here with
                ' a plain InvalidCastException.
                Return CType(Me(Me.tableUCRoleList.RoleNameColumn),String)
            End Get
            Set
                Me(Me.tableUCRoleList.RoleNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description may be DBNull. Check IsDescriptionNull before reading, because an absent
        ''' description throws rather than reading as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ConditionsAllowed is read as Integer with no Try, so a DBNull cell raises an unwrapped
        ''' InvalidCastException instead of reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConditionsAllowed() As Integer
            Get
                Return CType(Me(Me.tableUCRoleList.ConditionsAllowedColumn),Integer)
            End Get
            Set
                Me(Me.tableUCRoleList.ConditionsAllowedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AllowUnconditional and Active both expect a stored Boolean in every row. A DBNull cell
        ''' fails the cast rather than reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowUnconditional() As Boolean
            Get
                Return CType(Me(Me.tableUCRoleList.AllowUnconditionalColumn),Boolean)
            End Get
            Set
                Me(Me.tableUCRoleList.AllowUnconditionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableUCRoleList.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableUCRoleList.ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpdateTS is cast to Byte() as in FlexKeyInfoRow: the cell must already hold a byte
        ''' array, or the StrongTypingException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.UpdateTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a count whose cell holds DBNull throws rather than returning 0. Calling
        ''' Me.IsNull on the matching column of the cached table tests that cell first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleMemberCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.RoleMemberCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleMemberCount' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.RoleMemberCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as RoleMemberCount: a route count of 3 reads as 3, and a DBNull cell throws
        ''' a StrongTypingException naming RoleRouteCount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleRouteCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.RoleRouteCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleRouteCount' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.RoleRouteCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Capability count, read as Integer and wrapped like the other counts, so an absent value
        ''' never shows up as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleCapabilityCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.RoleCapabilityCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleCapabilityCount' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.RoleCapabilityCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Embed count, read and written like the other three counts. A caller that sums the counts
        ''' must handle absent cells first, or the first DBNull read throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleEmbedCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUCRoleList.RoleEmbedCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleEmbedCount' in table 'UCRoleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRoleList.RoleEmbedCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportsToNull() As Boolean
            ' The ReportsTo getter throws on DBNull, so call this test first.
            Return Me.IsNull(Me.tableUCRoleList.ReportsToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportsToNull()
            ' Clears ReportsTo with DBNull, since a Guid property cannot be set to Nothing to mean
            ' absent. IsReportsToNull then reports True.
            Me(Me.tableUCRoleList.ReportsToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' True when Description holds DBNull. An empty description string returns False.
            Return Me.IsNull(Me.tableUCRoleList.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            ' Stores DBNull in Description. Reads then throw until a string is written, so this is
            ' not the same as assigning an empty string.
            Me(Me.tableUCRoleList.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
