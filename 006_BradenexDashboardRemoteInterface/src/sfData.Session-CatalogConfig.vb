Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' The endpoint is read from the application settings once, here; the instance keeps that
        ' Url, and both cookie methods build their Uri from it.
        Me.Url = Global.Bradenex.DashboardRemoteInterface.WebDataPortal.My.MySettings.Default.sfData_Url
    End Sub
    
    Public Property SessionHeaderValue() As SessionHeader
        Get
            Return Me.sessionHeaderValueField
        End Get
        Set
            Me.sessionHeaderValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The sign-in cookie this connection carries: the one set by hand, else the cookies the site
    ''' sent back into the CookieContainer.
    ''' </summary>
    Public Function GetSessionAuthCookie() As String
        ' A cookie string set through SetSessionAuthCookie wins. An empty or Nothing value falls
        ' through to whatever the CookieContainer holds for Url.
        If Not String.IsNullOrEmpty(sfPMSAuthCookieContent) Then Return sfPMSAuthCookieContent
        If Me.CookieContainer Is Nothing Then Return String.Empty
        ' GetCookieHeader joins every cookie that matches Url into one header string such as "a=1;
        ' b=2", and gives an empty string when none match.
        Return Me.CookieContainer.GetCookieHeader(New System.Uri(Me.Url))
    End Function
    
    Public Sub SetSessionAuthCookie(ByVal cookieContent As String)
        ' The value is stored before the empty check, so passing an empty string clears the
        ' override and GetSessionAuthCookie goes back to the container.
        sfPMSAuthCookieContent = cookieContent
        If String.IsNullOrEmpty(cookieContent) Then Return
        If Me.CookieContainer Is Nothing Then Me.CookieContainer = New System.Net.CookieContainer
        ' Each ';'-separated piece is trimmed and stored as its own cookie for Url, so "a=1; b=2"
        ' yields two cookies. Blank pieces, such as the one after a trailing ';', are skipped.
        For Each oneCookie As String In cookieContent.Split(";"c)
            If oneCookie.Trim.Length > 0 Then Me.CookieContainer.SetCookies(New System.Uri(Me.Url), oneCookie.Trim)
        Next
    End Sub
    
#Region " File catalog settings (GetFileCatalogSettings, read once) "
    Private Sub LoadCatalogConfig()
        ' The flag is set only after GetFileCatalogSettings returns. Settings are therefore
        ' fetched at most once per instance, and a call that throws is tried again on the next
        ' access.
        If b_HaveCatalogConfig Then Return
        Me.GetFileCatalogSettings(b_AttachmentTypeList, b_GZDisabledFileTypeList, b_MaxAttachmentSizeKB, b_MaxUploadKB, b_DirectUploadOverKB)
        b_HaveCatalogConfig = True
    End Sub
    
    Private Shared Function TypeInList(ByVal fileType As String, ByVal typeList As String) As Boolean
        If String.IsNullOrEmpty(typeList) OrElse String.IsNullOrEmpty(fileType) Then Return False
        For Each listed As String In typeList.Split(New Char() {","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
            ' Leading dots are stripped and case is ignored on both sides: the list "pdf;
            ' .DOC,txt" matches ".doc" and "PDF" but not "docx".
            If String.Compare(listed.Trim.TrimStart("."c), fileType.Trim.TrimStart("."c), True) = 0 Then Return True
        Next
        Return False
    End Function
    
    Public ReadOnly Property MaxUploadableFileSizeKB() As Integer
        Get
            LoadCatalogConfig()
            Return b_MaxUploadKB
        End Get
    End Property
    
    Public ReadOnly Property DirectSQLUploadOverKB() As Integer
        Get
            LoadCatalogConfig()
            Return b_DirectUploadOverKB
        End Get
    End Property
    
    ''' <summary>True unless the site lists the file type as one not to store gzipped.</summary>
    Public Function GZStoreEnabled(ByVal fileType As String) As Boolean
        LoadCatalogConfig()
        Return Not TypeInList(fileType, b_GZDisabledFileTypeList)
    End Function
    
    ''' <summary>
    ''' "Y" when an attachment of this type (or catalog type) and size is sent along with mail, else "N".
    ''' </summary>
    Public Function GetMailIncludeFlagForFileType(ByVal fileType As String, ByVal catType As String, ByVal sizeKB As Integer) As Char
        LoadCatalogConfig()
        ' Size is compared inclusively: with a limit of 500, a listed type of size 500 gives "Y"
        ' and one of 501 gives "N".
        If (TypeInList(fileType, b_AttachmentTypeList) OrElse TypeInList(catType, b_AttachmentTypeList)) AndAlso sizeKB <= b_MaxAttachmentSizeKB Then Return "Y"c
        Return "N"c
    End Function
#End Region
    
    Public Function DescribeValue(ByVal resultName As String, ByVal keyValue As String, ByVal dependsOn() As String) As String
        Return Me.DescribeValueViaSoap(resultName, keyValue, dependsOn)
    End Function
    
    ''' <summary>
    ''' Refreshes the code and configuration tables (all, or only demandTables) into dsLVData.
    ''' </summary>
    Public Function GetLatestLVData(ByRef dsLVData As LVData, ByVal demandTables() As String) As Boolean
        Dim dsNew As System.Data.DataSet = Nothing
        ' A failed call or a Nothing dataset returns False before dsLVData is touched.
        If Not Me.GetCodeAndConfigTables(Date.MinValue, dsNew) OrElse dsNew Is Nothing Then Return False
        If dsLVData Is Nothing Then dsLVData = New LVData
        If demandTables IsNot Nothing AndAlso demandTables.Length > 0 Then
            For Each dt As System.Data.DataTable In dsNew.Tables
                ' Tables not named in demandTables are emptied, not removed, before the merge. The
                ' name match is exact and case-sensitive, and a Nothing or empty array keeps every
                ' table.
                If Array.IndexOf(demandTables, dt.TableName) < 0 Then dt.Clear()
            Next
        End If
        Dim intoDS As System.Data.DataSet = dsLVData
        Global.Bradenex.DashboardRemoteInterface.RemoteChannelLink.SmartSparseMerge(intoDS, dsNew)
        WSLVDataIntance = dsLVData
        Return True
    End Function
    
End Class
