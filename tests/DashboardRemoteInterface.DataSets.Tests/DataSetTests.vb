Imports System.IO
Imports System.Xml.Serialization
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

' The typed DataSets exchanged with the web data portal survive the XML trip the SOAP proxy makes.
Public Class DataSetTests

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
        Dim fi As PMData.FileImageRow = ds.FileImage.NewFileImageRow
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(fi, ds.FileImage)
        fi.DocKey = key
        fi.FileName = "scan.pdf"
        fi.binData = New Byte() {1, 2, 3, 250}
        ds.FileImage.AddFileImageRow(fi)
        Dim sw As New StringWriter
        ser.Serialize(sw, ds)
        Dim back As PMData = CType(ser.Deserialize(New StringReader(sw.ToString)), PMData)
        Assert.Equal("scan.pdf", back.FileImage.FindByDocKey(key).FileName)
        Assert.Equal(New Byte() {1, 2, 3, 250}, back.FileImage.FindByDocKey(key).binData)
    End Sub

End Class
