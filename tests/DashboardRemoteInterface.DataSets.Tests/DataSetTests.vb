Imports System.IO
Imports System.Xml.Serialization
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

' The typed DataSets exchanged with the web data portal survive the XML trip the SOAP proxy makes.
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

End Class
