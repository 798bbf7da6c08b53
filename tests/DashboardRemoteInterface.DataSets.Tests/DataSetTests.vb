Imports System.IO
Imports System.Xml.Serialization
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

' The typed DataSets exchanged with the web data portal: each builds its tables, takes a row
' through its typed members, finds it by key and survives the XML trip the SOAP proxy makes.
Public Class DataSetTests

    Private Shared Function NewFileImage(ds As PMData, key As Guid) As PMData.FileImageRow
        Dim fi As PMData.FileImageRow = ds.FileImage.NewFileImageRow
        fi.DocKey = key
        fi.FileType = "pdf"
        fi.FileName = "scan.pdf"
        fi.binData = New Byte() {1, 2, 3, 250}
        fi.sfGenerated = False
        fi.RefreshBookmarks = False
        fi.IsPendingRC = False
        fi.RoutedContent = False
        fi.RevID = 1
        fi.ApprRevID = 0
        fi.LastRevID = 1
        fi.Cataloged = New Date(2024, 5, 6)
        fi.FromUser = Guid.NewGuid
        fi.HavePDF = True
        ds.FileImage.AddFileImageRow(fi)
        Return fi
    End Function

    ' Written with its inline schema, read back the way ReadXmlSerializable does it: the schema
    ' alone rebuilds every table and relation in a plain DataSet, which then merges into the
    ' typed one.
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim ms As New MemoryStream
        ds.WriteXml(ms, XmlWriteMode.WriteSchema)
        ms.Position = 0
        Dim plain As New DataSet
        plain.ReadXml(ms)
        Assert.Equal(ds.Tables.Count, plain.Tables.Count)
        Assert.Equal(ds.Relations.Count, plain.Relations.Count)
        Dim back As New T
        back.Merge(plain)
        Return back
    End Function

    <Fact>
    Public Sub PMData_FileImageRow_FindAndXmlRoundTrip()
        Dim ds As New PMData
        Assert.Equal(97, ds.Tables.Count)
        Assert.Equal(44, ds.Relations.Count)
        Dim key As Guid = Guid.NewGuid
        NewFileImage(ds, key)
        Assert.Equal("scan.pdf", ds.FileImage.FindByDocKey(key).FileName)

        Dim back As PMData = RoundTrip(ds)
        Dim fi As PMData.FileImageRow = back.FileImage.FindByDocKey(key)
        Assert.Equal(New Byte() {1, 2, 3, 250}, fi.binData)
        Assert.Equal(CShort(1), fi.RevID)
        Assert.True(fi.IskeywordNull)
    End Sub

    <Fact>
    Public Sub LVData_CSIListRow_FindAndXmlRoundTrip()
        Dim ds As New LVData
        Assert.Equal(56, ds.Tables.Count)
        Assert.Equal(14, ds.Relations.Count)
        Dim key As Guid = Guid.NewGuid
        ds.CSIList.AddCSIListRow(key, "011000", "Summary", Nothing, Date.Today, True, True, Nothing)
        Assert.Equal("Summary", ds.CSIList.FindByCSIKey(key).CSIDescription)

        Dim back As LVData = RoundTrip(ds)
        Assert.Equal("011000", back.CSIList.FindByCSIKey(key).CSICode)
    End Sub

    <Fact>
    Public Sub WXData_xtsKeyMapRow_FindAndXmlRoundTrip()
        Dim ds As New WXData
        Assert.Equal(11, ds.Tables.Count)
        Dim r As WXData.xtsKeyMapRow = ds.xtsKeyMap.NewxtsKeyMapRow
        Dim key As Guid = Guid.NewGuid
        r.TDKeyMapKey = key
        r.BlockIn = True
        r.BlockOut = False
        r.RevisionsIn = 3
        r.RevisionsOut = 0
        r.Created = Date.Today
        r.LastUpdated = Date.Today
        ds.xtsKeyMap.AddxtsKeyMapRow(r)
        Assert.Same(r, ds.xtsKeyMap.FindByTDKeyMapKey(key))

        Dim back As WXData = RoundTrip(ds)
        Assert.Equal(3, back.xtsKeyMap.FindByTDKeyMapKey(key).RevisionsIn)
    End Sub

    <Fact>
    Public Sub PMData_PassesThroughXmlSerializerAsTheSoapProxySendsIt()
        ' The proxy's serializers come from reflection mappings; exporting the mapping asks
        ' PMData.GetTypedDataSetSchema for its schema.
        Dim mapping As XmlTypeMapping = New XmlReflectionImporter().ImportTypeMapping(GetType(PMData))
        Dim schemas As New XmlSchemas
        Call New XmlSchemaExporter(schemas).ExportTypeMapping(mapping)
        Dim ser As XmlSerializer = XmlSerializer.FromMappings(New XmlMapping() {mapping})(0)

        Dim ds As New PMData
        Dim key As Guid = Guid.NewGuid
        NewFileImage(ds, key)
        Dim sw As New StringWriter
        ser.Serialize(sw, ds)
        Dim back As PMData = CType(ser.Deserialize(New StringReader(sw.ToString)), PMData)
        Assert.Equal("scan.pdf", back.FileImage.FindByDocKey(key).FileName)
    End Sub

    <Fact>
    Public Sub LVData_DocTypeRows_CopyIntoPMDataByItemArray()
        ' 005 frmConfig copies SiteActive LVData doc types into PMData.DocTypeList by ItemArray.
        Dim lv As New LVData
        Dim key As Guid = Guid.NewGuid
        lv.DocTypeList.AddDocTypeListRow(key, "AP Scan", "AP Scan", "S", "Y", "W", False, False, False, False, False, True, True, Guid.Empty, False, Nothing, "APS", "N", False, False, False, True, False)
        Dim pm As New PMData
        For Each orDoc As LVData.DocTypeListRow In lv.DocTypeList
            If orDoc.SiteActive Then pm.DocTypeList.Rows.Add(orDoc.ItemArray)
        Next
        Assert.Equal("AP Scan", pm.DocTypeList.FindByDocTypeKey(key).SiteName)
    End Sub

    <Fact>
    Public Sub PMData_RelationsAndExpressionsWork()
        Dim ds As New PMData
        Dim dm As PMData.DocMasterDetailRow = ds.DocMasterDetail.NewDocMasterDetailRow
        For Each c As DataColumn In ds.DocMasterDetail.Columns
            If Not c.AllowDBNull AndAlso c.DefaultValue Is DBNull.Value Then dm(c) = If(c.DataType Is GetType(String), CObj("x"), Activator.CreateInstance(c.DataType))
        Next
        dm.DocMasterKey = Guid.NewGuid
        ds.DocMasterDetail.AddDocMasterDetailRow(dm)
        Dim att As PMData.DocAttachedFileRow = ds.DocAttachedFile.NewDocAttachedFileRow
        For Each c As DataColumn In ds.DocAttachedFile.Columns
            If Not c.AllowDBNull AndAlso c.DefaultValue Is DBNull.Value Then att(c) = If(c.DataType Is GetType(String), CObj("x"), Activator.CreateInstance(c.DataType))
        Next
        att.DocAttachKey = Guid.NewGuid
        att.DocMasterKey = dm.DocMasterKey
        ds.DocAttachedFile.AddDocAttachedFileRow(att)
        Assert.Same(att, dm.GetDocAttachedFileRows.Single)

        ' InitExpressions: the prior amount is computed from the two amounts it sums.
        ds.EnforceConstraints = False
        Dim spr As DataRow = ds.SPRLineDetails.NewRow
        spr("Project") = "P1" : spr("ItemNumber") = "1" : spr("SCDocItemKey") = Guid.NewGuid : spr("Cap") = False
        spr("VoucheredAmount") = 10D : spr("PRInProgressAmount") = 5D
        ds.SPRLineDetails.Rows.Add(spr)
        Assert.Equal(15D, CDec(spr("TotalPriorAmount")))
    End Sub
End Class
