Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet

    Partial Public Class DocAttachedFileRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Gives strongly typed access to the columns of one DocAttachedFile row in the PMData
        ''' dataset. Each column property reads and writes its column through the DataRow indexer,
        ''' using the column objects held by the row's tableDocAttachedFile reference, so the
        ''' table's schema, constraints and column events govern every write. Getters come in two
        ''' forms: those wrapped in Try turn a failed cast into StrongTypingException, while the
        ''' rest let InvalidCastException escape unchanged. DocMasterDetailRow moves between this
        ''' row and its parent through the DocMasterAttachedFiles relation. The Is...Null and
        ''' Set...Null pairs test or clear eight further columns directly, and a caller should test
        ''' a column for DBNull before any typed read that may meet an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property FileName() As String
            Get
                ' For an empty column the DataRow indexer returns DBNull.Value, and converting
                ' that to String throws InvalidCastException. The Catch turns it into
                ' StrongTypingException, and every guarded getter below follows this same pattern.
                Try
                    ' The cast goes through the VB runtime conversion of an Object, so a stored
                    ' String is returned unchanged and only DBNull or an unconvertible value
                    ' reaches the Catch.
                    Return CType(Me(Me.tableDocAttachedFile.FileNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, but any InvalidCastException is wrapped with
                    ' it. The inner exception e carries the real cause. Only InvalidCastException
                    ' is caught, so other conversion errors such as OverflowException pass through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, so the column's ReadOnly, MaxLength and
                ' AllowDBNull rules are checked and ColumnChanging and ColumnChanged fire. A
                ' violation throws from this setter, and an Unchanged row becomes Modified.
                Me(Me.tableDocAttachedFile.FileNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' keyword finds its column through keywordColumn, so the different casing 'KeyWord' in the
        ''' message below changes only the text and not which column is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property keyword() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.keywordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyWord' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is a real value in this column, not DBNull, so reading it back
                ' returns an empty string without any exception.
                Me(Me.tableDocAttachedFile.keywordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading any column of a row whose RowState is Deleted fails inside the indexer with
        ''' DeletedRowInaccessibleException, which is not an InvalidCastException and so passes
        ''' through this Catch unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Other() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.OtherColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a Deleted row throws as well. Between BeginEdit and EndEdit the new
                ' value goes to the proposed version, and RowState changes only when the edit
                ' ends.
                Me(Me.tableDocAttachedFile.OtherColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SourceDocNo, SourceBatchNo and SourceRevision are independent String columns, and each
        ''' setter writes only its own column, so nothing here keeps the three consistent with one
        ''' another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property SourceDocNo() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.SourceDocNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocNo' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.SourceDocNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored text with no trimming, padding or case change, so any
        ''' comparison rules are left entirely to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property SourceBatchNo() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.SourceBatchNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceBatchNo' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.SourceBatchNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The stored Date is returned with whatever Kind the column holds, and the getter does no
        ''' time-zone or calendar conversion of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property ReferenceDate() As Date
            Get
                Try
                    ' Date has no null form here, so an absent value never comes back as a default
                    ' Date; it throws StrongTypingException. Test the column for DBNull before
                    ' reading if it can be empty.
                    Return CType(Me(Me.tableDocAttachedFile.ReferenceDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceDate' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date.MinValue is stored as an ordinary value, not DBNull, so assigning it does
                ' not clear the column and a later read returns it without an exception.
                Me(Me.tableDocAttachedFile.ReferenceDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FileType is a column of its own, and nothing in this row derives it from FileName, so
        ''' changing FileName leaves FileType exactly as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property FileType() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.FileTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileType' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.FileTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Project and DivisionID are plain String columns read with the guarded pattern, so DBNull
        ''' in either surfaces as StrongTypingException naming that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Project() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.ProjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.ProjectColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DivisionID is a String, so a numeric-looking value such as "007" keeps its leading
        ''' zeros, because no number conversion happens on read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property DivisionID() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.DivisionIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionID' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.DivisionIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType from Object to Guid unboxes rather than parses, so only a boxed Guid succeeds. A
        ''' stored String holding a Guid's text form fails the cast and is reported with the DBNull
        ''' message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property SourceContact() As System.Guid
            Get
                Try
                    ' Unboxing DBNull to Guid fails with InvalidCastException, which is wrapped
                    ' below. Guid.Empty is never returned for an absent value. CheckOutUser and
                    ' TDKeyMapKey behave the same way.
                    Return CType(Me(Me.tableDocAttachedFile.SourceContactColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceContact' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Guid.Empty is stored as a real value, so IsNull on this column returns False
                ' afterwards. Only writing DBNull through the indexer clears it.
                Me(Me.tableDocAttachedFile.SourceContactColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property ApprRevID() As Short
            Get
                Try
                    ' Short holds -32768 to 32767. The boxed value is converted by the VB runtime,
                    ' and an OverflowException from a wider stored value is not caught here.
                    ' LastRevID reads the same way.
                    Return CType(Me(Me.tableDocAttachedFile.ApprRevIDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprRevId' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Short, so a value outside -32768 to 32767 fails in the
                ' caller's own conversion before reaching the row. For example, CShort(40000)
                ' throws OverflowException.
                Me(Me.tableDocAttachedFile.ApprRevIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ApprRevID and LastRevID are separate columns, and nothing here checks that one is not
        ''' greater than the other or that either is positive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastRevID() As Short
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.LastRevIDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastRevId' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.LastRevIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SourceRevision is text, unlike the two Short revision columns, so values compared as
        ''' strings order by character: "10" sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property SourceRevision() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.SourceRevisionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceRevision' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.SourceRevisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataHash is stored and returned as text. The getter does not compute or check a hash of
        ''' anything; it only reads the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property DataHash() As String
            Get
                ' Unlike the getters wrapped in Try, this one has no guard. A DBNull here raises a
                ' plain InvalidCastException, not StrongTypingException, so a caller that catches
                ' only StrongTypingException will not stop it.
                Return CType(Me(Me.tableDocAttachedFile.DataHashColumn), String)
            End Get
            Set
                Me(Me.tableDocAttachedFile.DataHashColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The VB runtime conversion to Date also accepts a stored String that parses as a date, so
        ''' such text is converted rather than rejected. Text that does not parse raises
        ''' InvalidCastException, which is wrapped below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Cataloged() As Date
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.CatalogedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cataloged' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CatalogedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' BinSize ranges from -2147483648 to 2147483647. A stored Double is rounded by the VB
        ''' conversion with halves going to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property BinSize() As Integer
            Get
                ' This read is unguarded like DataHash, so DBNull or a non-numeric value raises
                ' InvalidCastException. The boxed value is converted through the VB runtime, so a
                ' stored number beyond Integer range raises OverflowException instead.
                Return CType(Me(Me.tableDocAttachedFile.BinSizeColumn), Integer)
            End Get
            Set
                ' Zero and negative numbers are stored as given. No range rule is applied here
                ' beyond what the column itself enforces.
                Me(Me.tableDocAttachedFile.BinSizeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The VB runtime conversion turns a stored number into a Boolean by testing for zero, so 0
        ''' gives False and 1 or -1 gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property sfGenerated() As Boolean
            Get
                ' This Boolean read is unguarded, as are RefreshBookmarks, HasSignTabs,
                ' Confidential, IsInherited, CloudSync, CloudBlockIn and CloudBlockOut. DBNull in
                ' any of these raises InvalidCastException directly, not False.
                Return CType(Me(Me.tableDocAttachedFile.sfGeneratedColumn), Boolean)
            End Get
            Set
                ' Writing False stores False, not DBNull. This setter cannot put DBNull back into
                ' the column.
                Me(Me.tableDocAttachedFile.sfGeneratedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property RefreshBookmarks() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.RefreshBookmarksColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.RefreshBookmarksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value comes only from the stored column. The getter does not inspect any document
        ''' content to work it out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property HasSignTabs() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.HasSignTabsColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.HasSignTabsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this flag changes only its own column. No other column in this row is read or
        ''' changed when it is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Confidential() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.ConfidentialColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.ConfidentialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting IsInherited changes only this row. The parent reached through DocMasterDetailRow
        ''' and any sibling rows are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property IsInherited() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.IsInheritedColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.IsInheritedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CloudSync, CloudBlockIn and CloudBlockOut are three independent flags. Setting one never
        ''' changes the others, so any combination of the three can be stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CloudSync() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.CloudSyncColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.CloudSyncColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CloudBlockIn() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.CloudBlockInColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.CloudBlockInColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CloudBlockOut() As Boolean
            Get
                Return CType(Me(Me.tableDocAttachedFile.CloudBlockOutColumn), Boolean)
            End Get
            Set
                Me(Me.tableDocAttachedFile.CloudBlockOutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LastSyncDir and LastSync are written separately, and the row does not update one when
        ''' the other changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastSyncDir() As String
            Get
                ' This read is unguarded: DBNull raises InvalidCastException rather than returning
                ' an empty string or Nothing.
                Return CType(Me(Me.tableDocAttachedFile.LastSyncDirColumn), String)
            End Get
            Set
                Me(Me.tableDocAttachedFile.LastSyncDirColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike LastSyncDir, LastSync is guarded, so an empty column is reported differently by
        ''' the two: StrongTypingException here and a plain InvalidCastException there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastSync() As Date
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.LastSyncColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSync' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.LastSyncColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TDKeyMapKey is read by unboxing, so the stored value must already be a Guid. Any other
        ''' type is reported with the DBNull message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property TDKeyMapKey() As System.Guid
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.TDKeyMapKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDKeyMapKey' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Guid is a structure, so the assigned value is copied into the row, and later
                ' changes to the caller's variable do not reach it.
                Me(Me.tableDocAttachedFile.TDKeyMapKeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property DocLinks() As Integer
            Get
                ' This read is unguarded like BinSize, and RCLinks reads the same way. DBNull
                ' raises InvalidCastException, not zero.
                Return CType(Me(Me.tableDocAttachedFile.DocLinksColumn), Integer)
            End Get
            Set
                ' The count is stored exactly as given. Nothing here increments or recomputes
                ' DocLinks or RCLinks from any other data.
                Me(Me.tableDocAttachedFile.DocLinksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RCLinks follows the same Integer range and round-half-to-even conversion that BinSize
        ''' uses for a stored non-integer number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property RCLinks() As Integer
            Get
                Return CType(Me(Me.tableDocAttachedFile.RCLinksColumn), Integer)
            End Get
            Set
                Me(Me.tableDocAttachedFile.RCLinksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CheckOutUser, CheckOutStatus, CheckedOut, CheckedIn, Expires and CheckoutUpdateTS each
        ''' have their own setter, and none of these setters changes any of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CheckOutUser() As System.Guid
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.CheckOutUserColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutUser' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Guid.Empty written here is a value, so the getter then returns Guid.Empty
                ' instead of throwing.
                Me(Me.tableDocAttachedFile.CheckOutUserColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' As far as this row is concerned the status is free text. Neither the getter nor the
        ''' setter checks it against a list of allowed values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CheckOutStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.CheckOutStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOutStatus' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CheckOutStatusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CheckedOut and CheckedIn are independent Dates. Nothing here requires CheckedIn to be
        ''' later than CheckedOut, or either to be set before the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CheckedOut() As Date
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.CheckedOutColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckedOut' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CheckedOutColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CheckedIn() As Date
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.CheckedInColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckedIn' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.CheckedInColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Expires is returned as stored. The getter does not compare it with the current time, so
        ''' deciding whether it has passed is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Expires() As Date
            Get
                Try
                    Return CType(Me(Me.tableDocAttachedFile.ExpiresColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expires' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAttachedFile.ExpiresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType to Byte() is a reference cast, not a conversion, so a stored value of any other
        ''' type, such as a String, also lands in the Catch and is reported with the DBNull message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property CheckoutUpdateTS() As Byte()
            Get
                Try
                    ' A missing value throws StrongTypingException; it never yields Nothing or an
                    ' empty array. The array comes straight from the row, so writing into it from
                    ' outside bypasses the column events that the setter raises.
                    Return CType(Me(Me.tableDocAttachedFile.CheckoutUpdateTSColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckoutUpdateTS' in table 'DocAttachedFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' A zero-length array is stored as a value, not as DBNull, so IsNull on this
                ' column returns False after it is written.
                Me(Me.tableDocAttachedFile.CheckoutUpdateTSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The cast expects the parent table to produce DocMasterDetailRow objects. A parent of any
        ''' other row type makes the cast fail with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property DocMasterDetailRow() As DocMasterDetailRow
            Get
                ' The relation is looked up by its name at run time, so renaming
                ' "DocMasterAttachedFiles" in the schema still compiles but breaks here.
                ' GetParentRow returns Nothing when the key columns hold DBNull or no parent row
                ' matches, so check the result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocMasterAttachedFiles")), DocMasterDetailRow)
            End Get
            Set
                ' Passing Nothing sets this row's key columns in the relation to DBNull, which
                ' detaches it from any parent. A non-Nothing row must belong to the relation's
                ' parent table, or ADO.NET throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("DocMasterAttachedFiles"))
            End Set
        End Property

        ''' <summary>
        ''' IsDocKeyNull and SetDocKeyNull work as a pair: after the Set method writes DBNull, the
        ''' Is method returns True until another value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsDocKeyNull() As Boolean
            ' IsNull is True only when the stored value is DBNull. An empty string or zero counts
            ' as a value. Test this before any typed read of DocKey to avoid the cast exception.
            Return Me.IsNull(Me.tableDocAttachedFile.DocKeyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetDocKeyNull()
            ' Convert.DBNull is DBNull.Value. Storing it goes through the indexer, so it throws if
            ' the column does not allow DBNull. The same rule applies to every Set...Null method
            ' below.
            Me(Me.tableDocAttachedFile.DocKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A True result means the column holds DBNull, not an empty or default value of its type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAttachedDocMasterNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.AttachedDocMasterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAttachedDocMasterNull()
            Me(Me.tableDocAttachedFile.AttachedDocMasterColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before any typed read of LinkedItemKey, because a stored DBNull cannot convert
        ''' to a non-nullable type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLinkedItemKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.LinkedItemKeyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLinkedItemKeyNull()
            Me(Me.tableDocAttachedFile.LinkedItemKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull reads the row's default version, so inside BeginEdit it reports the proposed
        ''' value, not the original one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAttachedItemNumberNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.AttachedItemNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAttachedItemNumberNull()
            Me(Me.tableDocAttachedFile.AttachedItemNumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a Deleted row IsNull throws DeletedRowInaccessibleException because no default
        ''' version exists, so check RowState first if rows may have been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.NoteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetNoteNull()
            Me(Me.tableDocAttachedFile.NoteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' FromRouteID is tested with the same IsNull rule as the other columns, so only DBNull
        ''' gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsFromRouteIDNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.FromRouteIDColumn)
        End Function

        ''' <summary>
        ''' Clearing FromRouteID changes only this column. Every other key or route column in the
        ''' row keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetFromRouteIDNull()
            Me(Me.tableDocAttachedFile.FromRouteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsUpdateTSNull() As Boolean
            ' UpdateTS is tested separately from CheckoutUpdateTS. Clearing one leaves the other
            ' unchanged.
            Return Me.IsNull(Me.tableDocAttachedFile.UpdateTSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocAttachedFile.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DocReference is separate from ReferenceDate, so clearing or setting one leaves the other
        ''' as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsDocReferenceNull() As Boolean
            Return Me.IsNull(Me.tableDocAttachedFile.DocReferenceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetDocReferenceNull()
            Me(Me.tableDocAttachedFile.DocReferenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
