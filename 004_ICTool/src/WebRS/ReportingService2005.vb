' SOAP client for SQL Server Reporting Services' ReportService2005 endpoint (an outside server),
' with only the operations ICTool calls: ListChildren, CreateFolder, CreateDataSource and
' CreateReport. The URL and credentials are set by cfgLogic.GetRSConnection.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Services.Description
Imports System.Xml.Serialization

Namespace WebRS

    ''' <summary>
    ''' The binding name and namespace are the ones the service describes for its SOAP port.
    ''' </summary>
    <WebServiceBinding(Name:="ReportingService2005Soap", [Namespace]:=ReportingService2005.NS)>
    Public Class ReportingService2005
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' This constant starts every SOAP action and names the request and response elements and
        ''' each XmlType below. All of them must use the same value, or the server will not match
        ''' the messages.
        ''' </summary>
        Public Const NS As String = "http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"

        ''' <summary>
        ''' Wrapped and literal means the request is one element named after the operation, with one
        ''' child per parameter in the order given.
        ''' </summary>
        <SoapDocumentMethod(NS & "/ListChildren", RequestNamespace:=NS, ResponseNamespace:=NS, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function ListChildren(ByVal Item As String, ByVal Recursive As Boolean) As <XmlArray("CatalogItems")> CatalogItem()
            ' Invoke returns the response's out values as an array, and element 0 is the return
            ' value. XmlArray names the element that wraps the returned items.
            Return CType(Invoke("ListChildren", New Object() {Item, Recursive})(0), CatalogItem())
        End Function

        <SoapDocumentMethod(NS & "/CreateFolder", RequestNamespace:=NS, ResponseNamespace:=NS, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Sub CreateFolder(ByVal Folder As String, ByVal Parent As String, ByVal Properties() As [Property])
            ' No return value is read. If the server reports an error, Invoke raises it as a
            ' SoapException.
            Invoke("CreateFolder", New Object() {Folder, Parent, Properties})
        End Sub

        <SoapDocumentMethod(NS & "/CreateDataSource", RequestNamespace:=NS, ResponseNamespace:=NS, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Sub CreateDataSource(ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As DataSourceDefinition, ByVal Properties() As [Property])
            ' The definition is sent as a nested element with its public fields as children.
            Invoke("CreateDataSource", New Object() {DataSource, Parent, Overwrite, Definition, Properties})
        End Sub

        <SoapDocumentMethod(NS & "/CreateReport", RequestNamespace:=NS, ResponseNamespace:=NS, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
        Public Function CreateReport(ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, <XmlElement(DataType:="base64Binary")> ByVal Definition() As Byte, ByVal Properties() As [Property]) As <XmlArray("Warnings")> Warning()
            ' Element 0 holds the Warnings array from the response.
            Return CType(Invoke("CreateReport", New Object() {Report, Parent, Overwrite, Definition, Properties})(0), Warning())
        End Function
    End Class

    <XmlType([Namespace]:=ReportingService2005.NS)>
    Public Class CatalogItem
        Public ID As String
        Public Name As String
        Public Path As String
        Public Type As String
    End Class

    <XmlType([Namespace]:=ReportingService2005.NS)>
    Public Class [Property]
        Public Name As String
        Public Value As String
    End Class

    <XmlType([Namespace]:=ReportingService2005.NS)>
    Public Class Warning
        Public Code As String
        Public Severity As String
        Public ObjectName As String
        Public ObjectType As String
        Public Message As String
    End Class

    <XmlType([Namespace]:=ReportingService2005.NS)>
    Public Enum CredentialRetrievalEnum
        Prompt
        Store
        Integrated
        None
    End Enum

    <XmlType([Namespace]:=ReportingService2005.NS)>
    Public Class DataSourceDefinition
        Public Extension As String
        Public ConnectString As String
        ''' <summary>
        ''' Selects how the report server obtains credentials for this data source, such as a
        ''' prompt, stored values or integrated security.
        ''' </summary>
        Public CredentialRetrieval As CredentialRetrievalEnum
        Public UserName As String
        Public Password As String
        Public Enabled As Boolean
    End Class

End Namespace
