' Turns data rows into three read-only record types for cloud document storage: a path builder, a
' provider description and a key map. sfCloudPathBuilder copies named columns into fields. Its
' ToString expands a CloudPath template whose $-placeholders become String.Format slots, filled
' from those fields and the shared site path. It then appends a file name that rules fetched
' through a shared delegate may rewrite, so the shared setters must run before ToString.
' sfCloudProvider registers each new instance in a shared cache by store key for GetProviderByKey,
' and builds an authorization dictionary that includes a refresh token looked up by resource name.
Option Explicit On
Option Infer Off
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.Security.Cryptography
Imports UtilityToolkit


Namespace Global.Bradenex.DashboardRemoteInterface
    ''' <summary>
    ''' Holds one document row's path values; instance fields are read-only and set only in the
    ''' constructor, while the site path and rule delegate are shared by every instance.
    ''' </summary>
    Public Class sfCloudPathBuilder
        ''' <summary>
        ''' Trim is called on the argument, so passing Nothing throws; until this is called SitePath
        ''' stays empty, and $SitePath and $HostName expand to empty text.
        ''' </summary>
        Public Shared Sub SetSitePath(thePath As String)
            SitePath = thePath.Trim
        End Sub
        ''' <summary>
        ''' ToString invokes this delegate only for rows flagged generated, checked out or locked;
        ''' if it was never set, such rows throw a NullReferenceException there.
        ''' </summary>
        Public Shared Sub SetRuleResultDelegate(via As RuleResultDelegate)
            RuleResultVia = via
        End Sub
        Public Shared Function HasSitePath() As Boolean
            Return (SitePath IsNot Nothing) AndAlso (SitePath.Length > 0)
        End Function
        ''' <summary>
        ''' Every string field starts empty and every flag False, so a row lacking a column still
        ''' yields usable values; the Guid fields stay Guid.Empty when their column is absent or
        ''' null.
        ''' </summary>
        Public Sub New(fromRow As DataRow)
            '   setup defaults...
            CloudPath = String.Empty
            CustomerName = String.Empty
            DocNo = String.Empty
            DocTypeKeyString = String.Empty
            DocTypeName = String.Empty
            FileName = String.Empty
            ItemNum = String.Empty
            ItemTitle = String.Empty
            ItemPara = String.Empty
            ItemSpec = String.Empty
            ItemType = String.Empty
            Location = String.Empty
            ProjectPathPart = String.Empty
            ProjectTitle = String.Empty
            SourceContactID = String.Empty
            SourceContactCompany = String.Empty
            SourceNum = String.Empty
            Title = String.Empty
            IsCheckedOut = False
            IsGenerated = False
            IsLocked = False
            '   collect info
            Dim col As DataColumn
            Dim val As String
            ' Columns are matched by name ignoring case, in table order; null values and
            ' unrecognised names are skipped, leaving the defaults in place.
            For Each col In fromRow.Table.Columns
                If Not fromRow.IsNull(col) Then
                    '   get a string representation of the col's val
                    If col.DataType.Equals(GetType(String)) Then
                        val = CStr(fromRow(col)).Trim
                    Else
                        ' Non-string columns are turned into text by the data layer helper; the
                        ' Boolean columns below read the raw value instead.
                        val = DataAccessLayerBase.ColumnValueString(fromRow(col), "")
                    End If
                    If String.Compare(col.ColumnName, "CloudPath", True) = 0 Then
                        ' The template is kept exactly as stored because ToString searches it for
                        ' the $ placeholders.
                        CloudPath = val
                    ElseIf String.Compare(col.ColumnName, "CustomerName", True) = 0 Then
                        CustomerName = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "cldStoreKey", True) = 0 Then
                        CloudStoreKey = General.ToGuid(val)
                    ElseIf String.Compare(col.ColumnName, "KeyMapKey", True) = 0 Then
                        KeyMapKey = General.ToGuid(val)
                    ElseIf String.Compare(col.ColumnName, "DocNo", True) = 0 Then
                        DocNo = val
                    ElseIf String.Compare(col.ColumnName, "DocTypeKey", True) = 0 Then
                        DocTypeKeyString = val
                    ElseIf String.Compare(col.ColumnName, "DocTypeName", True) = 0 Then
                        DocTypeName = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "FileName", True) = 0 Then
                        FileName = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "ItemNum", True) = 0 Then
                        ItemNum = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "ItemTitle", True) = 0 Then
                        ItemTitle = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "ItemPara", True) = 0 Then
                        ItemPara = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "ItemSpec", True) = 0 Then
                        ItemSpec = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "ItemType", True) = 0 Then
                        ItemType = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "Location", True) = 0 Then
                        Location = val
                    ElseIf String.Compare(col.ColumnName, "ProjectPathPart", True) = 0 Then
                        ProjectPathPart = val
                    ElseIf String.Compare(col.ColumnName, "ProjectTitle", True) = 0 Then
                        ProjectTitle = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "SourceContactID", True) = 0 Then
                        SourceContactID = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "SourceContactCompany", True) = 0 Then
                        SourceContactCompany = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "SourceDocNo", True) = 0 Then
                        ' The SourceDocNo column feeds SourceNum, the value behind the $SourceNum
                        ' placeholder.
                        SourceNum = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "Title", True) = 0 Then
                        Title = Strings.SafeFName(val, "-", False)
                    ElseIf String.Compare(col.ColumnName, "IsCheckedOut", True) = 0 Then
                        ' DirectCast requires a Boolean column here; any other column type throws
                        ' InvalidCastException.
                        IsCheckedOut = DirectCast(fromRow(col), Boolean)
                    ElseIf String.Compare(col.ColumnName, "IsGenerated", True) = 0 Then
                        IsGenerated = DirectCast(fromRow(col), Boolean)
                    ElseIf String.Compare(col.ColumnName, "IsLocked", True) = 0 Then
                        IsLocked = DirectCast(fromRow(col), Boolean)
                    End If
                End If
            Next
        End Sub
        ''' <summary>
        ''' Example: CloudPath "$SitePath/$CustName" becomes "{14}/{3}", gains a trailing slash,
        ''' then "{17}" for the file name, so the result is the site path, customer name and file
        ''' name joined by slashes.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim result As String = CloudPath
            Dim index As Integer = 0
            ' The loop counter doubles as the String.Format argument number, so PlaceHolderList
            ' order must match the argument order of the Format call below; after the loop it is
            ' 17, the slot for FileName.
            For Each ph As String In PlaceHolderList
                result = result.Replace(ph, "{" & index.ToString.Trim & "}")
                index += 1
            Next
            ' Guarantees a separator before the file name even when the template ends with a
            ' placeholder.
            If Not result.EndsWith("/") Then result &= "/"
            Dim fieldName As String = "$FN"
            Dim newFieldPath As String = "{" & index.ToString.Trim & "}"
            ' Each active flag may replace the $FN token with a rule result, in the order
            ' generated, checked out, locked; a later rule changes the name only if the earlier
            ' result still contains $FN. Example: generated rule "G_$FN" then locked rule "$FN_L"
            ' give "G_{17}_L". An empty result or "0", the default passed in, keeps the name.
            If IsGenerated Then
                Dim ruleResult As String = RuleResultVia("CloudStorageConfig", "FNGenerated", DocTypeKeyString, "0")
                If (ruleResult.Length > 0) AndAlso (ruleResult <> "0") Then fieldName = fieldName.Replace("$FN", ruleResult)
            End If
            If IsCheckedOut Then
                Dim ruleResult As String = RuleResultVia("CloudStorageConfig", "FNCheckedOut", DocTypeKeyString, "0")
                If (ruleResult.Length > 0) AndAlso (ruleResult <> "0") Then fieldName = fieldName.Replace("$FN", ruleResult)
            End If
            If IsLocked Then
                Dim ruleResult As String = RuleResultVia("CloudStorageConfig", "FNLocked", DocTypeKeyString, "0")
                If (ruleResult.Length > 0) AndAlso (ruleResult <> "0") Then fieldName = fieldName.Replace("$FN", ruleResult)
            End If
            ' Rule results are added after placeholder replacement, so $-placeholders inside them
            ' stay literal; only $FN becomes the file name slot.
            result &= fieldName.Replace("$FN", newFieldPath)
            ' Any brace in the template or a rule result that is not one of these slots is read by
            ' String.Format as a format item. Title loses trailing dots, and slot 15 is the part
            ' of SitePath before its first slash, e.g. "abc/def" gives "abc".
            Return String.Format(result, _
                                 DocTypeName, DocNo, Title.TrimEnd(".".ToCharArray).TrimEnd({}), CustomerName, ProjectPathPart, ProjectTitle, Location, _
                                 SourceContactID, SourceContactCompany, ItemNum, ItemTitle, ItemSpec, ItemPara, ItemType, _
                                 SitePath, SitePath.Split("/"c)(0), _
                                 SourceNum, FileName _
                                 )
        End Function
        ''' <summary>
        ''' Each entry is replaced by its position number; no entry is a prefix of another, so
        ''' replacing them in this order causes no partial matches.
        ''' </summary>
        Private ReadOnly PlaceHolderList() As String = {"$DocTypeName", "$Num", "$Title", "$CustName", "$ProjectID", "$ProjectName", "$Location", "$SourceID", "$SourceCompany", "$ItemNum", "$ItemTitle", "$ItemSpec", "$ItemPara", "$ItemType", "$SitePath", "$HostName", "$SourceNum"}
        ''' <summary>
        ''' ToString passes the document type key as the filter and "0" as the default value, and
        ''' treats "0" as meaning no rename.
        ''' </summary>
        Public Delegate Function RuleResultDelegate(ruleGroup As String, ruleName As String, filter As String, defaultValue As String) As String
        Private Shared RuleResultVia As RuleResultDelegate
        Private Shared SitePath As String = ""
        Public ReadOnly CloudPath As String
        Public ReadOnly CustomerName As String
        Public ReadOnly DocNo As String
        Public ReadOnly DocTypeKeyString As String
        Public ReadOnly DocTypeName As String
        Public ReadOnly FileName As String
        Public ReadOnly ItemNum As String
        Public ReadOnly ItemTitle As String
        Public ReadOnly ItemPara As String
        Public ReadOnly ItemSpec As String
        Public ReadOnly ItemType As String
        Public ReadOnly Location As String
        Public ReadOnly ProjectPathPart As String
        Public ReadOnly ProjectTitle As String
        Public ReadOnly SourceContactID As String
        Public ReadOnly SourceContactCompany As String
        Public ReadOnly SourceNum As String
        Public ReadOnly Title As String
        Public ReadOnly IsCheckedOut As Boolean
        Public ReadOnly IsGenerated As Boolean
        Public ReadOnly IsLocked As Boolean
        Public ReadOnly CloudStoreKey As Guid
        Public ReadOnly KeyMapKey As Guid
    End Class

    ''' <summary>
    ''' Describes one cloud storage provider read from a row; constructing it also registers it in a
    ''' process-wide cache by store key.
    ''' </summary>
    Public Class sfCloudProvider
        Public ReadOnly CloudStoreKey As Guid
        Public ReadOnly DriveName As String
        Public ReadOnly DriveSecret As String
        Public ReadOnly DocFolderURL As String
        Public ReadOnly UserSecret As String
        Public ReadOnly AccountSecret As String
        Public ReadOnly APIUrl As String

        ''' <summary>
        ''' Shared by all instances and threads; written under SyncLock in the constructor.
        ''' </summary>
        Private Shared ProviderDataCache As New Dictionary(Of Guid, sfCloudProvider)

        Friend Shared usingDVFunction As Sys.DescribeValueDelegate = AddressOf sfDocTypeIdentifiers.FakeDV
        Public Function HasAccountSecret() As Boolean
            Return Not String.IsNullOrEmpty(AccountSecret)
        End Function
        Public Function HasAPIUrl() As Boolean
            Return Not String.IsNullOrEmpty(APIUrl)
        End Function
        ''' <summary>
        ''' Always contains element, user and extra; endpointValue and apiUrl appear only when
        ''' non-empty, and refreshToken only when the lookup returns one.
        ''' </summary>
        Public Function GetAuthorizationData() As Dictionary(Of String, Object)
            Dim result As New Dictionary(Of String, Object) From {{"element", DriveSecret},
                                                                  {"user", UserSecret}}
            If HasAccountSecret() Then
                result.Add("endpointValue", AccountSecret)
            End If
            If HasAPIUrl() Then
                result.Add("apiUrl", APIUrl)
            End If
            result.Add("extra", "sfPMS[]")
            Dim refreshToken As String = ""
            ' DriveName is the resource name for the token lookup; the bearer token and expiry
            ' arguments are literals, so VB passes temporary copies and whatever the call writes
            ' to them is discarded.
            GetRefreshToken(DriveName, "", refreshToken, "")
            If Not String.IsNullOrEmpty(refreshToken) Then result.Add("refreshToken", refreshToken)
            Return result
        End Function

        ''' <summary>
        ''' Returns Nothing unless a provider with this key has been constructed earlier in the
        ''' process.
        ''' </summary>
        Public Shared Function GetProviderByKey(forProvider As Guid) As sfCloudProvider
            Dim result As sfCloudProvider = Nothing
            If ProviderDataCache.ContainsKey(forProvider) Then result = ProviderDataCache(forProvider)
            Return result
        End Function
        Public Sub New(fromRow As DataRow)
            '   setup defaults...
            DriveName = String.Empty
            DriveSecret = String.Empty
            DocFolderURL = String.Empty
            UserSecret = String.Empty
            AccountSecret = String.Empty
            APIUrl = String.Empty
            '   collect info
            Dim col As DataColumn
            Dim val As String
            For Each col In fromRow.Table.Columns
                ' Columns holding byte arrays are skipped before any string conversion.
                If Not fromRow.IsNull(col) AndAlso Not col.DataType.Equals(GetType(Byte())) Then
                    '   get a string representation of the col's val
                    If col.DataType.Equals(GetType(String)) Then
                        val = CStr(fromRow(col)).Trim
                    Else
                        val = DataAccessLayerBase.ColumnValueString(fromRow(col), "")
                    End If
                    If String.Compare(col.ColumnName, "DriveSecret", True) = 0 Then
                        DriveSecret = val
                    ElseIf String.Compare(col.ColumnName, "AccountSecret", True) = 0 Then
                        AccountSecret = val
                    ElseIf String.Compare(col.ColumnName, "UserSecret", True) = 0 Then
                        UserSecret = val
                    ElseIf String.Compare(col.ColumnName, "DriveName", True) = 0 Then
                        DriveName = val
                    ElseIf String.Compare(col.ColumnName, "cldStoreKey", True) = 0 Then
                        CloudStoreKey = General.ToGuid(val)
                    ElseIf String.Compare(col.ColumnName, "DocFolderURL", True) = 0 Then
                        DocFolderURL = val
                    ElseIf String.Compare(col.ColumnName, "APIURL", True) = 0 Then
                        APIUrl = val
                    End If
                End If
            Next
            ' The first provider built for a key stays cached; later instances with the same key
            ' still reach their caller but are not stored. A row without cldStoreKey registers
            ' under Guid.Empty.
            SyncLock ProviderDataCache
                If Not ProviderDataCache.ContainsKey(CloudStoreKey) Then ProviderDataCache.Add(CloudStoreKey, Me)
            End SyncLock
        End Sub
        Protected Function GetAuthDataConfigEntryName(resourceName As String) As String
            Return Sys.GetAuthDataConfigEntryName(resourceName)
        End Function
        ''' <summary>
        ''' Forwards to Sys; results come back only through the ByRef parameters.
        ''' </summary>
        Public Sub GetRefreshToken(resourceName As String, ByRef bearerToken As String, ByRef refreshToken As String, ByRef expiry As String)
            Sys.GetRefreshToken(resourceName, bearerToken, refreshToken, expiry)
        End Sub
    End Class

    ''' <summary>
    ''' Maps a record key and code to values of another system, read column by column from a row;
    ''' fields not found in the row keep their empty or default values.
    ''' </summary>
    Public Class sfXTSKeyMap
        Public ReadOnly KeyMapKey As Guid
        Public ReadOnly sfRecordKey As Guid
        Public ReadOnly sfRecordCode As String = String.Empty
        Public ReadOnly AlienSet As String = String.Empty
        Public ReadOnly AlienKey As String = String.Empty
        Public ReadOnly AlienPKey As String = String.Empty
        Public ReadOnly AlienCompoundParts As String = String.Empty
        Public ReadOnly AlienLink As String = String.Empty
        Public ReadOnly LastInboundAsOf As Date
        Public Sub New(fromRow As DataRow)
            '   collect info
            Dim col As DataColumn
            Dim val As String
            For Each col In fromRow.Table.Columns
                If Not fromRow.IsNull(col) AndAlso Not col.DataType.Equals(GetType(Byte())) Then
                    '   get a string representation of the col's val
                    If col.DataType.Equals(GetType(String)) Then
                        val = CStr(fromRow(col)).Trim
                    Else
                        val = DataAccessLayerBase.ColumnValueString(fromRow(col), "")
                    End If
                    If String.Compare(col.ColumnName, "sfRecordCode", True) = 0 Then
                        sfRecordCode = val
                    ElseIf String.Compare(col.ColumnName, "AlienSet", True) = 0 Then
                        AlienSet = val
                    ElseIf String.Compare(col.ColumnName, "AlienKey", True) = 0 Then
                        AlienKey = val
                    ElseIf String.Compare(col.ColumnName, "AlienPKey", True) = 0 Then
                        AlienPKey = val
                    ElseIf String.Compare(col.ColumnName, "AlienCompoundParts", True) = 0 Then
                        AlienCompoundParts = val
                    ElseIf String.Compare(col.ColumnName, "AlienLink", True) = 0 Then
                        AlienLink = val
                    ElseIf String.Compare(col.ColumnName, "LastInboundAsOf", True) = 0 Then
                        ' A Date column is read directly; otherwise the text is parsed, and on
                        ' failure Date.TryParse leaves LastInboundAsOf at Date.MinValue.
                        If col.DataType.Equals(GetType(Date)) Then
                            LastInboundAsOf = DirectCast(fromRow(col), Date)
                        Else
                            Date.TryParse(val, LastInboundAsOf)
                        End If
                    ElseIf (String.Compare(col.ColumnName, "KeyMapKey", True) = 0) OrElse (String.Compare(col.ColumnName, "TDKeyMapKey", True) = 0) Then
                        KeyMapKey = General.ToGuid(val)
                    ElseIf String.Compare(col.ColumnName, "sfRecordKey", True) = 0 Then
                        sfRecordKey = General.ToGuid(val)
                    End If
                End If
            Next
        End Sub
    End Class

End Namespace
