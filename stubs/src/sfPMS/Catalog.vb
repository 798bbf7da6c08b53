' Replacement for the web data portal's file catalog (part of the sfPMS stand-in server): file
' images stored whole or from upload sessions, one file per revision under App_Data/files, their
' descriptions, OCR text, approval, check-out state and catalog folders in App_Data/catalog.xml.
Imports System.IO
Imports Bradenex.DashboardRemoteInterface.WebDataPortal

Public Module Catalog

    ''' <summary>Files up to this size come back inline in binData; larger ones through sfImg.ashx.</summary>
    Public Const InlineLimit As Integer = 65536

    Friend ReadOnly Lock As New Object
    Private b_Store As DataSet
    Private ReadOnly Uploads As New Dictionary(Of String, UploadSessionControl)

    Private ReadOnly Property StoreFile As String
        Get
            Return Path.Combine(Portal.DataFolder, "catalog.xml")
        End Get
    End Property

    Private Function DataFile(ByVal name As String) As String
        Dim folder As String = Path.Combine(Portal.DataFolder, "files")
        Directory.CreateDirectory(folder)
        Return Path.Combine(folder, name)
    End Function

    ''' <summary>Files (the FileImage columns without the data, plus state), Folders and Docs.</summary>
    Friend ReadOnly Property Store As DataSet
        Get
            If b_Store Is Nothing Then
                Dim ds As New DataSet("Catalog")
                If File.Exists(StoreFile) Then
                    ds.ReadXml(StoreFile, XmlReadMode.ReadSchema)
                Else
                    Dim files As DataTable = New PMData().Tables("FileImage").Clone
                    files.TableName = "Files"
                    files.Constraints.Clear()
                    files.PrimaryKey = Nothing
                    For Each c As DataColumn In files.Columns
                        c.ReadOnly = False
                        c.AllowDBNull = True
                        c.Expression = String.Empty
                    Next
                    For Each dropped As String In New String() {"binData", "BinDataKey"}
                        If files.Columns.Contains(dropped) Then files.Columns.Remove(dropped)
                    Next
                    For Each extra As String In New String() {"StoredAs", "OcrText", "Approved", "CheckOutStatus", "CheckOutUser", "Cataloged", "RevID", "DocKey", "DataHash", "DocMasterKey"}
                        If Not files.Columns.Contains(extra) Then files.Columns.Add(extra, If(extra.EndsWith("Key") OrElse extra = "CheckOutUser", GetType(Guid), If(extra = "RevID", GetType(Integer), If(extra = "Cataloged", GetType(Date), GetType(String)))))
                    Next
                    ds.Tables.Add(files)
                    Dim folders As DataTable = ds.Tables.Add("Folders")
                    folders.Columns.Add("FolderKey", GetType(Guid))
                    folders.Columns.Add("FolderPath", GetType(String))
                    Dim docs As DataTable = ds.Tables.Add("Docs")
                    docs.Columns.Add("DocMasterKey", GetType(Guid))
                    docs.Columns.Add("DocNo", GetType(Integer))
                    docs.Columns.Add("Xml", GetType(String))
                End If
                b_Store = ds
            End If
            Return b_Store
        End Get
    End Property

    Friend Sub Save()
        Store.WriteXml(StoreFile, XmlWriteMode.WriteSchema)
    End Sub

    Private Function Revisions(ByVal fileKey As String) As DataRow()
        Dim key As Guid
        If Not Guid.TryParse(fileKey, key) Then Return New DataRow() {}
        Return Store.Tables("Files").Select(String.Format("DocKey = '{0}'", key), "RevID DESC")
    End Function

    Private Function Revision(ByVal fileKey As String, ByVal revID As Integer) As DataRow
        For Each r As DataRow In Revisions(fileKey)
            If revID <= 0 OrElse CInt(r("RevID")) = revID Then Return r
        Next
        Return Nothing
    End Function

#Region " Upload sessions "
    Public Function StartUpload(ByVal userKey As Guid, ByVal dataType As String, ByVal destinationType As String, ByVal finalCompressed As Integer) As UploadSessionControl
        Dim up As New UploadSessionControl
        up.SessionKey = Guid.NewGuid.ToString
        up.Started = Now
        up.LastReceive = Now
        up.UserKey = userKey
        up.bDataType = dataType
        If Not String.IsNullOrEmpty(destinationType) Then up.bDestinationType = destinationType(0)
        up.bFinalIsCompressed = finalCompressed <> 0
        SyncLock Lock
            Uploads(up.SessionKey) = up
            File.WriteAllBytes(DataFile(up.SessionKey & ".part"), New Byte() {})
        End SyncLock
        Return up
    End Function

    ''' <summary>Appends chunk n (1, 2, ...) of the session; returns an error text or "".</summary>
    Public Function UploadChunk(ByRef state As UploadSessionControl, ByVal chunkNumber As Integer, ByVal data() As Byte, ByVal isCompressed As Boolean, ByVal hash As String) As String
        If state Is Nothing Then Return "No upload session"
        SyncLock Lock
            Dim up As UploadSessionControl = Nothing
            If Not Uploads.TryGetValue(state.SessionKey, up) Then Return "Unknown upload session " & state.SessionKey
            If chunkNumber <> up.bChunkCount + 1 Then Return String.Format("Chunk {0} out of order; expected {1}", chunkNumber, up.bChunkCount + 1)
            If data Is Nothing Then data = New Byte() {}
            If isCompressed AndAlso data.Length > 0 Then data = UtilityToolkit.IO.DecompressGZ(data)
            If Not String.IsNullOrEmpty(hash) AndAlso UtilityToolkit.IO.HashForBuffer(data) <> hash Then Return "Chunk hash mismatch"
            Using fs As New FileStream(DataFile(up.SessionKey & ".part"), FileMode.Append)
                fs.Write(data, 0, data.Length)
            End Using
            up.bChunkCount = chunkNumber
            up.BytesReceived += data.Length
            up.LastReceive = Now
            state = up
        End SyncLock
        Return String.Empty
    End Function

    Private Function TakeUpload(ByVal key As String) As Byte()
        Dim fn As String = DataFile(key & ".part")
        If Not Uploads.ContainsKey(key) OrElse Not File.Exists(fn) Then Return Nothing
        Dim data() As Byte = File.ReadAllBytes(fn)
        File.Delete(fn)
        Uploads.Remove(key)
        Return data
    End Function
#End Region

    ''' <summary>
    ''' Catalogs each FileImage row of the sent PMData XML ("gz" or "bin") as revision 1 of a new
    ''' file, or (checkIn) as the next revision of an existing one. Returns an error text or "".
    ''' </summary>
    Public Function StoreFileImageData(ByVal user As DataRow, ByVal xmlData() As Byte, ByVal binMethod As String, ByVal checkIn As Boolean) As String
        Try
            If String.Compare(binMethod, "gz", True) = 0 Then xmlData = UtilityToolkit.IO.DecompressGZ(xmlData)
            Dim ds As New PMData
            ds.EnforceConstraints = False
            ds.ReadXml(New MemoryStream(xmlData), XmlReadMode.IgnoreSchema)
            Dim images As DataTable = ds.Tables("FileImage")
            If images.Rows.Count = 0 Then Return "No file image in the data"
            SyncLock Lock
                For Each fi As DataRow In images.Rows
                    Dim msg As String = StoreRevision(user, fi, checkIn)
                    If msg.Length > 0 Then Return msg
                Next
                Save()
            End SyncLock
            Return String.Empty
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Function StoreRevision(ByVal user As DataRow, ByVal fi As DataRow, ByVal checkIn As Boolean) As String
        Dim key As String = fi("DocKey").ToString
        Dim prior() As DataRow = Revisions(key)
        If checkIn AndAlso prior.Length = 0 Then Return "File not found in catalog: " & key
        If Not checkIn AndAlso prior.Length > 0 Then Return "File is already cataloged: " & key
        Dim data() As Byte
        If fi.Table.Columns.Contains("BinDataKey") AndAlso Not fi.IsNull("BinDataKey") AndAlso CStr(fi("BinDataKey")).Length > 0 Then
            data = TakeUpload(CStr(fi("BinDataKey")))
            If data Is Nothing Then Return "Upload session not found: " & CStr(fi("BinDataKey"))
        ElseIf Not fi.IsNull("binData") Then
            data = CType(fi("binData"), Byte())
        Else
            Return "No file data"
        End If
        Dim method As String = If(fi.IsNull("DataMethod"), "BIN", CStr(fi("DataMethod")).Trim)
        Dim raw() As Byte = If(String.Compare(method, "GZ", True) = 0, UtilityToolkit.IO.DecompressGZ(data), data)
        Dim hash As String = Bradenex.DashboardRemoteInterface.DirectFileLoader.HashForFileData(New MemoryStream(raw))
        If Not fi.IsNull("DataHash") AndAlso String.Compare(CStr(fi("DataHash")), hash, True) <> 0 Then Return "File hash mismatch"
        Dim rev As Integer = If(prior.Length = 0, 1, CInt(prior(0)("RevID")) + 1)
        Dim files As DataTable = Store.Tables("Files")
        Dim r As DataRow = files.NewRow
        If prior.Length > 0 Then Portal.CopyColumns(prior(0), r)
        Portal.CopyColumns(fi, r, "binData", "BinDataKey", "RevID")
        r("RevID") = rev
        r("DataHash") = hash
        Portal.SetIf(r, "LastRevID", rev)
        Portal.SetIf(r, "binSize", raw.Length)
        Portal.SetIf(r, "FromUser", Portal.UserKey(user))
        r("Cataloged") = Now
        r("StoredAs") = String.Format("{0}.{1}", key, rev)
        r("OcrText") = DBNull.Value
        r("Approved") = "N"
        r("CheckOutStatus") = String.Empty
        r("CheckOutUser") = DBNull.Value
        File.WriteAllBytes(DataFile(CStr(r("StoredAs"))), data)
        files.Rows.Add(r)
        Return String.Empty
    End Function

    ''' <summary>1 when the current revision has this hash, 0 when it differs, -1 for no such file.</summary>
    Public Function VerifyCurrentFileHash(ByVal fileKey As String, ByVal hash As String) As Integer
        SyncLock Lock
            Dim r As DataRow = Revision(fileKey, 0)
            If r Is Nothing Then Return -1
            Return If(String.Compare(CStr(r("DataHash")), hash, True) = 0, 1, 0)
        End SyncLock
    End Function

    ''' <summary>The stored bytes (as stored: GZ stays compressed) of a revision (0 = current).</summary>
    Public Function ReadData(ByVal fileKey As String, ByVal revID As Integer, ByRef dataMethod As String) As Byte()
        SyncLock Lock
            Dim r As DataRow = Revision(fileKey, revID)
            If r Is Nothing Then Return Nothing
            dataMethod = If(r.IsNull("DataMethod"), "BIN", CStr(r("DataMethod")).Trim)
            Return File.ReadAllBytes(DataFile(CStr(r("StoredAs"))))
        End SyncLock
    End Function

    Public Function GetFileImage(ByVal fileKey As String, ByVal revID As Integer) As PMData
        Dim ds As New PMData
        ds.EnforceConstraints = False
        SyncLock Lock
            Dim r As DataRow = Revision(fileKey, revID)
            If r Is Nothing Then Return ds
            Dim fi As DataRow = Portal.NewRow(ds.Tables("FileImage"))
            Portal.CopyColumns(r, fi)
            Dim data() As Byte = File.ReadAllBytes(DataFile(CStr(r("StoredAs"))))
            ' Large files are fetched apart through sfImg.ashx: one byte here marks that.
            fi("binData") = If(data.Length > InlineLimit, New Byte() {0}, data)
            ds.Tables("FileImage").Rows.Add(fi)
        End SyncLock
        ds.AcceptChanges()
        Return ds
    End Function

    Public Function GetFileVersionHistory(ByVal fileKey As String) As PMData
        Dim ds As New PMData
        ds.EnforceConstraints = False
        SyncLock Lock
            For Each r As DataRow In Revisions(fileKey)
                Dim h As DataRow = Portal.NewRow(ds.Tables("FileVersionHistory"))
                Portal.CopyColumns(r, h)
                ds.Tables("FileVersionHistory").Rows.Add(h)
            Next
        End SyncLock
        ds.AcceptChanges()
        Return ds
    End Function

    Public Function SaveText(ByVal fileKey As String, ByVal revID As Integer, ByVal state As Char, ByVal text As String) As Boolean
        SyncLock Lock
            Dim r As DataRow = Revision(fileKey, revID)
            If r Is Nothing Then Return False
            If state = "Z"c Then text = UtilityToolkit.Strings.ByteArrayToString(UtilityToolkit.IO.DecompressGZ(System.Convert.FromBase64String(text)))
            r("OcrText") = text
            Save()
        End SyncLock
        Return True
    End Function

    Public Function Approve(ByVal fileKey As Guid, ByVal revID As Integer) As Boolean
        SyncLock Lock
            Dim revs() As DataRow = Revisions(fileKey.ToString)
            Dim found As Boolean = False
            For Each r As DataRow In revs
                Portal.SetIf(r, "ApprRevID", revID)
                If CInt(r("RevID")) = revID Then r("Approved") = "Y" : found = True
            Next
            If found Then Save()
            Return found
        End SyncLock
    End Function

    ''' <summary>newStatus is "O" (check out), "L" (lock) or "U" (release), with ";OBO=user" optionally.</summary>
    Public Function AccessControl(ByVal userKey As Guid, ByVal fileKey As Guid, ByVal newStatus As String) As Boolean
        Dim parts() As String = newStatus.Split(";"c)
        For Each p As String In parts.Skip(1)
            If p.StartsWith("OBO=", StringComparison.OrdinalIgnoreCase) Then userKey = New Guid(p.Substring(4))
        Next
        SyncLock Lock
            Dim r As DataRow = Revision(fileKey.ToString, 0)
            If r Is Nothing Then Return False
            Dim status As String = parts(0).Trim.ToUpper
            If status = "U" Then
                r("CheckOutStatus") = String.Empty
                r("CheckOutUser") = DBNull.Value
            Else
                If Not r.IsNull("CheckOutUser") AndAlso Not CType(r("CheckOutUser"), Guid).Equals(userKey) Then Return False
                r("CheckOutStatus") = status
                r("CheckOutUser") = userKey
            End If
            Save()
        End SyncLock
        Return True
    End Function

    Public Function FolderKey(ByVal folderPath As String, ByVal createIfMissing As Boolean) As Guid
        Dim clean As String = "/" & folderPath.Replace("\", "/").Trim("/"c)
        SyncLock Lock
            For Each f As DataRow In Store.Tables("Folders").Rows
                If String.Compare(CStr(f("FolderPath")), clean, True) = 0 Then Return CType(f("FolderKey"), Guid)
            Next
            If Not createIfMissing Then Return Guid.Empty
            Dim key As Guid = Guid.NewGuid
            Store.Tables("Folders").Rows.Add(key, clean)
            Save()
            Return key
        End SyncLock
    End Function

    ''' <summary>ds.FileList set to the current revisions of the files holding this data.</summary>
    Public Function FileListByHash(ByVal ds As PMData, ByVal hash As String) As PMData
        If ds Is Nothing Then ds = New PMData
        ds.EnforceConstraints = False
        Dim list As DataTable = ds.Tables("FileList")
        list.Clear()
        SyncLock Lock
            For Each r As DataRow In Store.Tables("Files").Select(String.Format("DataHash = '{0}'", hash.Replace("'", "''")), "RevID DESC")
                If Not Revision(r("DocKey").ToString, 0) Is r Then Continue For
                Dim l As DataRow = Portal.NewRow(list)
                Portal.CopyColumns(r, l)
                list.Rows.Add(l)
            Next
        End SyncLock
        Return ds
    End Function

    ''' <summary>Current revisions attached to a document.</summary>
    Friend Function FilesOf(ByVal docMasterKey As Guid) As List(Of DataRow)
        Dim result As New List(Of DataRow)
        For Each r As DataRow In Store.Tables("Files").Select(String.Format("DocMasterKey = '{0}'", docMasterKey), "RevID DESC")
            If Revision(r("DocKey").ToString, 0) Is r Then result.Add(r)
        Next
        Return result
    End Function

End Module
