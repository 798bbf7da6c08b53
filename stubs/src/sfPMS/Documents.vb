' Replacement for the web data portal's documents (part of the sfPMS stand-in server): new
' document masters numbered in turn, routing rows, saving a document with the file images
' attached to it, and reading it back with its attached files.
Imports System.IO
Imports Bradenex.DashboardRemoteInterface.WebDataPortal

Public Module Documents

    Public Function NewDocMaster(ByVal user As DataRow, ByVal ds As PMData, ByVal docTypeKey As String, ByVal project As String) As PMData
        If ds Is Nothing Then ds = New PMData
        ds.EnforceConstraints = False
        Dim docs As DataTable = ds.Tables("DocMasterDetail")
        Dim d As DataRow = Portal.NewRow(docs)
        Dim typeKey As New Guid(docTypeKey)
        SyncLock Catalog.Lock
            Dim nextNo As Integer = 1
            For Each stored As DataRow In Catalog.Store.Tables("Docs").Rows
                nextNo = Math.Max(nextNo, CInt(stored("DocNo")) + 1)
            Next
            For Each pending As DataRow In docs.Rows
                If Not pending.IsNull("DocNo") Then nextNo = Math.Max(nextNo, CInt(Val(pending("DocNo"))) + 1)
            Next
            d("DocMasterKey") = Guid.NewGuid
            Portal.SetIf(d, "DocNo", nextNo.ToString("D6"))
        End SyncLock
        d("DocTypeKey") = typeKey
        For Each t As DataRow In Portal.Site.Tables("DocTypes").Select(String.Format("DocTypeKey = '{0}'", typeKey))
            Portal.SetIf(d, "Title", t("DocType"))
        Next
        Portal.SetIf(d, "EditUser", Portal.UserKey(user))
        Portal.SetIf(d, "ResponsibleParty", Portal.UserKey(user))
        If Not String.IsNullOrEmpty(project) Then Portal.SetIf(d, "Project", project)
        docs.Rows.Add(d)
        Return ds
    End Function

    Public Function DocRouting(ByVal ds As PMData, ByVal routeName As String) As PMData
        If ds Is Nothing OrElse ds.Tables("DocMasterDetail").Rows.Count = 0 Then Throw New ArgumentException("No document to route")
        ds.EnforceConstraints = False
        Dim route As DataTable = ds.Tables("DocRoute")
        Dim r As DataRow = Portal.NewRow(route)
        Portal.SetIf(r, "DocMasterKey", ds.Tables("DocMasterDetail").Rows(0)("DocMasterKey"))
        Portal.SetIf(r, "RouteName", routeName)
        Portal.SetIf(r, "Status", "P")
        route.Rows.Add(r)
        Return ds
    End Function

    ''' <summary>
    ''' Stores each document of ds. A FileImage row without data attaches that cataloged file; a
    ''' file already attached to another document is copied under a new key for this one.
    ''' </summary>
    Public Function SaveDocMaster(ByVal ds As PMData) As String
        If ds Is Nothing OrElse ds.Tables("DocMasterDetail").Rows.Count = 0 Then Return "No document to save"
        SyncLock Catalog.Lock
            Dim files As DataTable = Catalog.Store.Tables("Files")
            For Each d As DataRow In ds.Tables("DocMasterDetail").Rows
                Dim docKey As Guid = CType(d("DocMasterKey"), Guid)
                For Each fi As DataRow In ds.Tables("FileImage").Rows
                    If fi.IsNull("DocMasterKey") OrElse Not CType(fi("DocMasterKey"), Guid).Equals(docKey) Then Continue For
                    Dim revs() As DataRow = files.Select(String.Format("DocKey = '{0}'", fi("DocKey")), "RevID DESC")
                    If revs.Length = 0 Then Return "File not in catalog: " & fi("DocKey").ToString
                    Dim current As DataRow = revs(0)
                    If current.IsNull("DocMasterKey") OrElse CType(current("DocMasterKey"), Guid).Equals(Guid.Empty) OrElse CType(current("DocMasterKey"), Guid).Equals(docKey) Then
                        current("DocMasterKey") = docKey
                        If Not fi.IsNull("AttachNote") Then Portal.SetIf(current, "AttachNote", fi("AttachNote"))
                    Else
                        Dim copy As DataRow = files.NewRow
                        copy.ItemArray = current.ItemArray
                        Dim newKey As Guid = Guid.NewGuid
                        copy("DocKey") = newKey
                        copy("RevID") = 1
                        copy("DocMasterKey") = docKey
                        copy("StoredAs") = newKey.ToString & ".1"
                        File.Copy(Path.Combine(Portal.DataFolder, "files", CStr(current("StoredAs"))), Path.Combine(Portal.DataFolder, "files", CStr(copy("StoredAs"))))
                        files.Rows.Add(copy)
                    End If
                Next
                Dim one As PMData = CType(ds.Copy, PMData)
                one.EnforceConstraints = False
                one.Tables("FileImage").Clear()
                one.Tables("DocAttachedFile").Clear()
                For Each other As DataRow In one.Tables("DocMasterDetail").Select(String.Format("DocMasterKey <> '{0}'", docKey))
                    other.Delete()
                Next
                one.AcceptChanges()
                Dim sw As New StringWriter
                one.WriteXml(sw, XmlWriteMode.IgnoreSchema)
                For Each old As DataRow In Catalog.Store.Tables("Docs").Select(String.Format("DocMasterKey = '{0}'", docKey))
                    old.Delete()
                Next
                Catalog.Store.Tables("Docs").Rows.Add(docKey, CInt(Val(If(d.Table.Columns.Contains("DocNo") AndAlso Not d.IsNull("DocNo"), d("DocNo"), 0))), sw.ToString)
            Next
            Catalog.Store.AcceptChanges()
            Catalog.Save()
        End SyncLock
        Return String.Empty
    End Function

    ''' <summary>The stored document, with a DocAttachedFile row (keyed by the file key) for each attached file.</summary>
    Public Function GetDoc(ByVal docKey As String) As PMData
        Dim key As Guid
        If Not Guid.TryParse(docKey, key) Then Return Nothing
        Dim ds As New PMData
        ds.EnforceConstraints = False
        SyncLock Catalog.Lock
            Dim stored() As DataRow = Catalog.Store.Tables("Docs").Select(String.Format("DocMasterKey = '{0}'", key))
            If stored.Length = 0 Then Return Nothing
            ds.ReadXml(New StringReader(CStr(stored(0)("Xml"))), XmlReadMode.IgnoreSchema)
            Dim attached As DataTable = ds.Tables("DocAttachedFile")
            For Each f As DataRow In Catalog.FilesOf(key)
                Dim a As DataRow = Portal.NewRow(attached)
                Portal.CopyColumns(f, a)
                Portal.SetIf(a, "DocAttachKey", f("DocKey"))
                Portal.SetIf(a, "DocMasterKey", key)
                attached.Rows.Add(a)
            Next
        End SyncLock
        ds.AcceptChanges()
        Return ds
    End Function

End Module
