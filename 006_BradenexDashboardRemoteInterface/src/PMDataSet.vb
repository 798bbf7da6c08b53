' Defines typed tables of the PMData DataSet: a schema provider for the ViewAuditData table, and
' the CurrentUser table with its 22 columns. CurrentUserDataTable builds its columns and
' primary-key constraint once, in InitClass, during construction. It re-binds its column fields by
' name through InitVars whenever the base class rebuilds the table through deserialization or
' Clone. Rows come from NewRow, which the overridden NewRowFromBuilder turns into CurrentUserRow
' objects, so the typed Add, Item, Find and enumeration members can cast rows without failing.
' GetTypedTableSchema describes a table for XML schema export and adds the DataSet schema to the
' caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class ViewAuditDataDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It is a sequence of any number of elements
        ''' from the XML Schema namespace, followed by at least one element from the diffgram
        ''' namespace. Two fixed attributes name the DataSet namespace and the table type. As a side
        ''' effect, it makes sure the caller's XmlSchemaSet holds the DataSet's schema, comparing
        ''' serialized bytes so that an identical schema already in the set is not added a second
        ''' time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As PMData = New PMData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 requires the diffgram part to appear, and it has no explicit MaxOccurs.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet's own namespace ties any document validated
            ' against this type to that exact namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ViewAuditDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison only runs when the set already has at least one schema for the
            ' same target namespace. Otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and then compared against each
                    ' candidate serialized into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        ' Without this, bytes from an earlier candidate would remain and the
                        ' lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out cheaply. Only schemas of equal
                        ' size are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step while bytes match. For two 10-byte
                            ' streams that differ at the fourth byte, the loop stops with
                            ' s1.Position at 4, so the match test below fails. For identical
                            ' streams, Position reaches Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an equivalent
                            ' schema is already registered and the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in all cases, including the early return inside the
                    ' loop and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched byte for byte, or when the namespace was
            ' absent. The schema is then added even if other schemas with the same target
            ' namespace are present.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CurrentUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields backing the typed ...Column properties. InitClass creates them in the
        ''' parameterless constructor. InitVars re-points them after deserialization or Clone, where
        ''' the base class creates the columns itself.
        ''' </summary>
        Private columnUserKey As DataColumn
        
        Private columnUserLoginName As DataColumn
        
        Private columnFullName As DataColumn
        
        Private columnemail As DataColumn
        
        ''' <summary>
        ''' Required Boolean. Like the other non-null Boolean columns with no default value, it must
        ''' be given a value before the row is added.
        ''' </summary>
        Private columnPWMustChange As DataColumn
        
        ''' <summary>
        ''' Read-only and non-null, so a row cannot be added without a value in it, and an added row
        ''' cannot change it afterwards.
        ''' </summary>
        Private columnUserTimeZone As DataColumn
        
        ''' <summary>
        ''' Decimal column, read-only and non-null like UserTimeZone.
        ''' </summary>
        Private columnTZOffset As DataColumn
        
        Private columnPWAging As DataColumn
        
        Private columnSlidingExpiration As DataColumn
        
        Private columnIsLockedOut As DataColumn
        
        Private columnPWExpires As DataColumn
        
        Private columnExpiration As DataColumn
        
        Private columnLockedOutUntil As DataColumn
        
        Private columnLockoutReason As DataColumn
        
        ''' <summary>
        ''' Integer column with default 0, so new rows satisfy its non-null rule without an explicit
        ''' value.
        ''' </summary>
        Private columnFailedLoginRun As DataColumn
        
        Private columnSolomonUser As DataColumn
        
        Private columnIsFirstLogin As DataColumn
        
        Private columnMasterSession As DataColumn
        
        ''' <summary>
        ''' Guid column that is required, with no default value.
        ''' </summary>
        Private columnUserSessionKey As DataColumn
        
        ''' <summary>
        ''' Read-only but nullable string column.
        ''' </summary>
        Private columnPictureURL As DataColumn
        
        Private columnPDSKey As DataColumn
        
        ''' <summary>
        ''' Nullable Boolean with default False.
        ''' </summary>
        Private columnIsDSProtected As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first, and the table name is set before any columns exist.
            MyBase.New
            Me.TableName = "CurrentUser"
            ' InitClass runs between BeginInit and EndInit, so column and constraint setup is
            ' treated as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table: name, case sensitivity, locale,
        ''' namespace, prefix and minimum capacity. Columns and rows are not copied. The table
        ''' passed in must belong to a DataSet, because its settings are compared with that
        ''' DataSet's settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the source table overrides
            ' its DataSet's value. Values the source inherited stay inherited here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserLoginNameColumn() As DataColumn
            Get
                Return Me.columnUserLoginName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FullNameColumn() As DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PWMustChangeColumn() As DataColumn
            Get
                Return Me.columnPWMustChange
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserTimeZoneColumn() As DataColumn
            Get
                Return Me.columnUserTimeZone
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TZOffsetColumn() As DataColumn
            Get
                Return Me.columnTZOffset
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PWAgingColumn() As DataColumn
            Get
                Return Me.columnPWAging
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SlidingExpirationColumn() As DataColumn
            Get
                Return Me.columnSlidingExpiration
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsLockedOutColumn() As DataColumn
            Get
                Return Me.columnIsLockedOut
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PWExpiresColumn() As DataColumn
            Get
                Return Me.columnPWExpires
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpirationColumn() As DataColumn
            Get
                Return Me.columnExpiration
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockedOutUntilColumn() As DataColumn
            Get
                Return Me.columnLockedOutUntil
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockoutReasonColumn() As DataColumn
            Get
                Return Me.columnLockoutReason
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FailedLoginRunColumn() As DataColumn
            Get
                Return Me.columnFailedLoginRun
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolomonUserColumn() As DataColumn
            Get
                Return Me.columnSolomonUser
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsFirstLoginColumn() As DataColumn
            Get
                Return Me.columnIsFirstLogin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterSessionColumn() As DataColumn
            Get
                Return Me.columnMasterSession
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserSessionKeyColumn() As DataColumn
            Get
                Return Me.columnUserSessionKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PictureURLColumn() As DataColumn
            Get
                Return Me.columnPictureURL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDSKeyColumn() As DataColumn
            Get
                Return Me.columnPDSKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDSProtectedColumn() As DataColumn
            Get
                Return Me.columnIsDSProtected
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, hidden from property browsers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row by position. An index outside 0 to Count - 1 raises the Rows collection's
        ''' exception. The cast holds because NewRowFromBuilder makes every row a CurrentUserRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CurrentUserRow
            Get
                Return CType(Me.Rows(index),CurrentUserRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowChanging As CurrentUserRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowChanged As CurrentUserRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowDeleting As CurrentUserRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowDeleted As CurrentUserRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already built, normally one from NewCurrentUserRow. Adding a row whose
        ''' UserKey duplicates an existing row, or whose required columns are still DBNull, fails
        ''' with the Rows collection's constraint exceptions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCurrentUserRow(ByVal row As CurrentUserRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Argument order must match the column order in
        ''' InitClass, because the values are assigned positionally through ItemArray. Reordering
        ''' either side would put values into the wrong columns or raise type conversion errors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCurrentUserRow(ByVal UserKey As System.Guid, ByVal UserLoginName As String, ByVal FullName As String, ByVal email As String, ByVal PWMustChange As Boolean, ByVal UserTimeZone As String, ByVal TZOffset As Decimal, ByVal PWAging As Boolean, ByVal SlidingExpiration As Boolean, ByVal IsLockedOut As Boolean, ByVal PWExpires As Date, ByVal Expiration As Date, ByVal LockedOutUntil As Date, ByVal LockoutReason As String, ByVal FailedLoginRun As Integer, ByVal SolomonUser As Boolean, ByVal IsFirstLogin As Boolean, ByVal MasterSession As String, ByVal UserSessionKey As System.Guid, ByVal PictureURL As String, ByVal PDSKey As String, ByVal IsDSProtected As Boolean) As CurrentUserRow
            Dim rowCurrentUserRow As CurrentUserRow = CType(Me.NewRow,CurrentUserRow)
            ' Element k of this array goes to column k. For example, position 14 is FailedLoginRun
            ' and position 18 is UserSessionKey, matching the fifteenth and nineteenth columns
            ' added in InitClass.
            Dim columnValuesArray() As Object = New Object() {UserKey, UserLoginName, FullName, email, PWMustChange, UserTimeZone, TZOffset, PWAging, SlidingExpiration, IsLockedOut, PWExpires, Expiration, LockedOutUntil, LockoutReason, FailedLoginRun, SolomonUser, IsFirstLogin, MasterSession, UserSessionKey, PictureURL, PDSKey, IsDSProtected}
            rowCurrentUserRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so constraint checks see the
            ' complete row.
            Me.Rows.Add(rowCurrentUserRow)
            Return rowCurrentUserRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key. This works because InitClass registers UserKey as the
        ''' primary key. Returns Nothing when no row has that key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUserKey(ByVal UserKey As System.Guid) As CurrentUserRow
            Return CType(Me.Rows.Find(New Object() {UserKey}),CurrentUserRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection. Each item is a CurrentUserRow but is typed as Object, so
        ''' callers cast when they iterate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a table obtained from CreateInstance. InitVars
        ''' then re-points the typed column fields at the clone's own columns by name, so the
        ''' accessors on the clone do not refer to another table's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As CurrentUserDataTable = CType(MyBase.Clone,CurrentUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a CurrentUserDataTable when it needs a new instance of this table,
        ''' for example in Clone, so the result can be cast back to this type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CurrentUserDataTable()
        End Function
        
        ''' <summary>
        ''' Resolves each column field by name from the current Columns collection. A name absent
        ''' from the collection leaves its field Nothing, so the names here must match those used in
        ''' InitClass exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnUserLoginName = MyBase.Columns("UserLoginName")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnemail = MyBase.Columns("email")
            Me.columnPWMustChange = MyBase.Columns("PWMustChange")
            Me.columnUserTimeZone = MyBase.Columns("UserTimeZone")
            Me.columnTZOffset = MyBase.Columns("TZOffset")
            Me.columnPWAging = MyBase.Columns("PWAging")
            Me.columnSlidingExpiration = MyBase.Columns("SlidingExpiration")
            Me.columnIsLockedOut = MyBase.Columns("IsLockedOut")
            Me.columnPWExpires = MyBase.Columns("PWExpires")
            Me.columnExpiration = MyBase.Columns("Expiration")
            Me.columnLockedOutUntil = MyBase.Columns("LockedOutUntil")
            Me.columnLockoutReason = MyBase.Columns("LockoutReason")
            Me.columnFailedLoginRun = MyBase.Columns("FailedLoginRun")
            Me.columnSolomonUser = MyBase.Columns("SolomonUser")
            Me.columnIsFirstLogin = MyBase.Columns("IsFirstLogin")
            Me.columnMasterSession = MyBase.Columns("MasterSession")
            Me.columnUserSessionKey = MyBase.Columns("UserSessionKey")
            Me.columnPictureURL = MyBase.Columns("PictureURL")
            Me.columnPDSKey = MyBase.Columns("PDSKey")
            Me.columnIsDSProtected = MyBase.Columns("IsDSProtected")
        End Sub
        
        ''' <summary>
        ''' Creates the 22 columns in a fixed order, then applies key, null, read-only and default
        ''' rules. The order of the Columns.Add calls sets ItemArray positions, which
        ''' AddCurrentUserRow relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column uses MappingType.Element, so its value is written as a child element
            ' rather than an attribute when the table is serialized to XML.
            Me.columnUserKey = New DataColumn("UserKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnUserLoginName = New DataColumn("UserLoginName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserLoginName)
            Me.columnFullName = New DataColumn("FullName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnemail = New DataColumn("email", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnPWMustChange = New DataColumn("PWMustChange", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWMustChange)
            Me.columnUserTimeZone = New DataColumn("UserTimeZone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserTimeZone)
            Me.columnTZOffset = New DataColumn("TZOffset", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTZOffset)
            Me.columnPWAging = New DataColumn("PWAging", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWAging)
            Me.columnSlidingExpiration = New DataColumn("SlidingExpiration", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlidingExpiration)
            Me.columnIsLockedOut = New DataColumn("IsLockedOut", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockedOut)
            Me.columnPWExpires = New DataColumn("PWExpires", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWExpires)
            Me.columnExpiration = New DataColumn("Expiration", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiration)
            Me.columnLockedOutUntil = New DataColumn("LockedOutUntil", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockedOutUntil)
            Me.columnLockoutReason = New DataColumn("LockoutReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockoutReason)
            Me.columnFailedLoginRun = New DataColumn("FailedLoginRun", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailedLoginRun)
            Me.columnSolomonUser = New DataColumn("SolomonUser", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolomonUser)
            Me.columnIsFirstLogin = New DataColumn("IsFirstLogin", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFirstLogin)
            Me.columnMasterSession = New DataColumn("MasterSession", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSession)
            Me.columnUserSessionKey = New DataColumn("UserSessionKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserSessionKey)
            Me.columnPictureURL = New DataColumn("PictureURL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPictureURL)
            Me.columnPDSKey = New DataColumn("PDSKey", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDSKey)
            Me.columnIsDSProtected = New DataColumn("IsDSProtected", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDSProtected)
            ' The final True argument makes this unique constraint the table's primary key on
            ' UserKey. FindByUserKey depends on this, and duplicate keys are rejected when rows
            ' are added.
            Me.Constraints.Add(New UniqueConstraint("CurrentUserKey", New DataColumn() {Me.columnUserKey}, true))
            ' UserKey is non-null and unique, consistent with the primary-key constraint above.
            Me.columnUserKey.AllowDBNull = false
            Me.columnUserKey.Unique = true
            ' Columns set non-null here must hold a value before a row is added. Columns not
            ' listed, such as email, PWExpires, LockoutReason, MasterSession and PDSKey, accept
            ' DBNull.
            Me.columnUserLoginName.AllowDBNull = false
            Me.columnFullName.AllowDBNull = false
            Me.columnPWMustChange.AllowDBNull = false
            Me.columnUserTimeZone.AllowDBNull = false
            ' Read-only columns like this one can be filled when a row is created, but an added
            ' row cannot change them through the typed row.
            Me.columnUserTimeZone.ReadOnly = true
            Me.columnTZOffset.AllowDBNull = false
            Me.columnTZOffset.ReadOnly = true
            Me.columnPWAging.AllowDBNull = false
            Me.columnSlidingExpiration.AllowDBNull = false
            Me.columnIsLockedOut.AllowDBNull = false
            Me.columnExpiration.Caption = "PWExpires"
            Me.columnLockedOutUntil.Caption = "PWExpires"
            Me.columnFailedLoginRun.AllowDBNull = false
            ' Default 0 is applied to rows made by NewRow, so FailedLoginRun is never DBNull on a
            ' new row.
            Me.columnFailedLoginRun.DefaultValue = CType(0,Integer)
            Me.columnSolomonUser.AllowDBNull = false
            Me.columnIsFirstLogin.AllowDBNull = false
            Me.columnIsFirstLogin.ReadOnly = true
            Me.columnIsFirstLogin.Caption = "SolomonUser"
            ' UserSessionKey has no default, so every new row needs an explicit Guid before it is
            ' added.
            Me.columnUserSessionKey.AllowDBNull = false
            Me.columnPictureURL.ReadOnly = true
            ' New rows get False for IsDSProtected unless another value is assigned. Explicit
            ' DBNull is still allowed because the column stays nullable.
            Me.columnIsDSProtected.DefaultValue = CType(false,Boolean)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with column defaults applied: FailedLoginRun 0, IsDSProtected
        ''' False, and DBNull elsewhere. The caller must fill the required columns and then pass the
        ''' row to AddCurrentUserRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCurrentUserRow() As CurrentUserRow
            Return CType(Me.NewRow,CurrentUserRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates is a CurrentUserRow. That
        ''' makes the casts in Item, NewCurrentUserRow and FindByUserKey valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CurrentUserRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so the base can create arrays of
        ''' that row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CurrentUserRow)
        End Function
        
    End Class
    
End Class
