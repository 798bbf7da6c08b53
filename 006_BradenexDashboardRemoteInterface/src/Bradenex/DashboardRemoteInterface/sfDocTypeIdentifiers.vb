' Maps each document-type name to a fixed GUID key by position and back, holds well-known folder,
' file and user keys, and keeps a lock-guarded list of special user keys. TemplateSelectionFilter
' builds a row-filter string from the first document-master or project row of a PMData dataset. It
' asks a pluggable lookup delegate for the project's company and customer; SetDVFunction replaces
' that delegate, which otherwise returns empty strings. The FormatInList overloads turn Guid lists
' into text and funnel into one string overload that writes FALSE, an equality test or an in-list.
' Two nested classes split semicolon-separated fact strings into read-only fields.
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Bradenex.DashboardRemoteInterface.WebDataPortal.PMData
Imports UtilityToolkit

Namespace Global.Bradenex.DashboardRemoteInterface
Public Class sfDocTypeIdentifiers
    ' note: the KeyArray below must parallel the DocTypeName enum - add a new name to the end of the enum,
    ' then add its GUID at the same position at the end of the array

    Public Enum DocTypeName
        ''' <summary>
        ''' DocTypeFromKey returns index 0 for any key it cannot find, so this member also serves as
        ''' the not-found result.
        ''' </summary>
        _None ' must remain first member of enum with value cast to 0

        ''' <summary>
        ''' Each member's integer value is the index of its key in KeyArray. For example,
        ''' APVouchersAdjustments is 1, so DocTypeKey returns KeyArray(1). Inserting or reordering a
        ''' member here shifts the key of every member after it.
        ''' </summary>
        APVouchersAdjustments
        BFABypass
        Bid
        BidInvitation
        BidPackageAddendum
        BillingEntrybyPercent
        BudgetRevision
        CatalogFileRouter
        ''' <summary>
        ''' Keeping this member in place holds the integer values, and therefore the keys, of every
        ''' later member unchanged.
        ''' </summary>
        Retired_WasCertificates
        ChangeItemRegister
        ChargeEntry
        Checklist
        CloseoutLog
        ConstructionBillingEntry
        DSLPayRequest
        Estimate
        Permits
        ComplianceNotification
        ComplianceSummary
        Correspondence
        CustomerMaintenance
        DailyFieldReport
        Drawing
        DSLGLJournal
        DSLARInvoice
        DSLARPayment
        DSLCashTx
        DSLChargeEntry
        EmployeeMaintenance
        DSLExpenseEntry
        FieldDirective
        Forecast
        GeneralTask
        InspectionsTests
        InvoiceAdjustment
        IssuesLog
        ItemRequest
        LienWaiver
        MaterialReceipt
        MeetingMinutes
        Milestone
        Notification
        PeriodDistribution
        ProgressPhoto
        PrimeContract
        ProjectChangeOrder
        PotentialChangeOrder
        ProjectContract
        ProjectSetupInformation
        ProjectTimesheet
        PunchList
        Requisition
        PurchaseOrder
        POExpediting
        RFI
        RFP
        RFPMaster
        SafetyNotice
        ScannedInvoice
        ScannedTimecard
        Schedule
        ServiceCallEntry
        ServiceContract
        ServiceTicket
        SitePhoto
        SOVBilling
        SubcontractChangeOrder
        SubcontractCompliance
        SubcontractPaymentRequest
        Submittal
        SubmittalPackage
        SubmittalRegister
        TeamMessage
        Timecard
        TimeEntry
        Transmittal
        UOP
        UserAccount
        VendorMaintenance
        Warranties
        WorkPosted
    End Enum

    ' This ordered array must parallel the DocTypeName enum
    Private Shared KeyArray As Guid() = New Guid() {New Guid("00000000-0000-0000-0000-000000000000"),
     New Guid("43738463-5126-4394-a554-08Dff202ffFF"),
     New Guid("F94CAEE0-87FD-4B99-9FF7-0B4E92E8E538"),
     New Guid("6D384462-6C13-42C5-a744-8E70DBD7E95D"),
     New Guid("E3FFE0BB-4611-443F-b8f8-AB0B7BA8F343"),
     New Guid("4915A6C4-C81E-4B84-b18c-5E3413B40312"),
     New Guid("4DF3914C-3883-439A-9324-D40CE20153A3"),
     New Guid("84Bee6C3-9239-4DD4-9Ebe-D741EBC1B177"),
     New Guid("3FB46CF8-4EEA-4577-82FA-1C5D18E40768"),
     New Guid("A7D59F34-411B-4DFE-B948-B0BD1CDBB121"),
     New Guid("570038a7-a9df-435c-91f9-31e517788bf8"),
     New Guid("102a5592-08ef-4bb2-8638-84635768cf22"),
     New Guid("6B95E9A1-7F5B-4C4B-af3a-C816CF5F645A"),
     New Guid("5253929C-B22E-4CA6-a7a9-D79237CA5F20"),
     New Guid("9E493488-C16E-4FF3-BA31-E6190F99853A"),
     New Guid("2591E988-8073-4E3B-9850-8FA9652DA5EF"),
     New Guid("D4BF9F3E-684F-48C3-92D6-73D03EA220AE"),
     New Guid("49508D08-4667-4781-BB47-BA8350BB86CC"),
     New Guid("1893294c-8c38-4b03-97b4-5fc2f778dce4"),
     New Guid("AFAD933B-0968-467D-BC99-23CCEC0D1AD5"),
     New Guid("35636AFC-E67E-4275-9185-DB5A12C2BCAE"),
     New Guid("F0F5115D-C5A2-4560-976F-2F79A1E0B90B"),
     New Guid("FE43472F-5FBD-4533-909B-216FC34370F0"),
     New Guid("715D2C09-EE06-46FB-ADEE-801FE9954245"),
     New Guid("99171DA7-7F75-43EA-928A-9CF1F5EAF436"),
     New Guid("2E4B7FC1-1A3C-4835-948B-EDFBF45035C5"),
     New Guid("F62E246C-A55E-4D05-9016-AC9FCE26F4E4"),
     New Guid("09EB0D60-4319-4AEB-A1AC-18A2372F96D6"),
     New Guid("7b43a5e7-596a-4d59-897d-47df6e380de0"),
     New Guid("D82C597F-4AA1-4CF8-9D12-7641E9B03010"),
     New Guid("4164F777-EAC5-4F5E-a846-AC3F607CBFB7"),
     New Guid("3B49567A-62BC-4546-BA71-DE6C0F8AA36B"),
     New Guid("47736438-0613-48F7-9D87-FF5AED70FFEC"),
     New Guid("BDB9945A-B9DB-4729-9AF6-B8C504EC322F"),
     New Guid("3B9DD6FF-5454-4744-B74B-26F080DE78BA"),
     New Guid("C92BBBB7-5234-4380-9F17-357730F79AA1"),
     New Guid("2D735E8D-77C5-41CF-BB1D-58A21AAFFE9E"),
     New Guid("E38B3DA6-9F23-4B2F-9CBC-1F1B250434E8"),
     New Guid("53A38703-114A-440E-8FAB-2CDD5296B270"),
     New Guid("0c9a537a-3c41-4d16-ab9f-130ef69ea6c8"),
     New Guid("D0473208-D380-4F59-9997-C743128CA26B"),
     New Guid("916F5B91-16D1-4B44-9C9C-5DBFEC360B2C"),
     New Guid("1e69c9e9-6ec8-4c70-892e-5bb7b58dc34c"),
     New Guid("5C162230-4AA5-4E43-8C12-5E4300C47613"),
     New Guid("FE016274-84A0-4361-8AD1-EC0907A6DE3C"),
     New Guid("0C16F800-78D5-4C32-B4AF-AC5E50BB2E42"),
     New Guid("F59AFFE0-B407-4849-8917-060C021450A1"),
     New Guid("45a6a6ca-5a34-4062-8485-3b0e11431cb6"),
     New Guid("EE06ED1B-0329-4154-81A7-756C281EBD93"),
     New Guid("fcc976bf-4b62-4fce-8c01-e230e64bf945"),
     New Guid("5868B926-94FB-4B85-AA43-558CE6DEC185"),
     New Guid("DC41686B-E18E-49CC-8D1C-9622DA8045C0"),
     New Guid("B1C30163-85DA-43B6-B684-D2B5F9202D22"),
     New Guid("E012A73F-10A7-4A71-9BFC-26A6EAA287FE"),
     New Guid("C722166F-49F3-49E3-8514-90F7EE618443"),
     New Guid("3BEB0324-64F7-4084-9D83-0399173EEAA6"),
     New Guid("7F9F6112-6401-409C-80C9-8ED1F648AAA3"),
     New Guid("33AC1A19-7709-4137-A337-B72272893E66"),
     New Guid("85BA9DD7-739B-49DB-B478-D7835EE19249"),
     New Guid("6B6B0D7B-99A2-462C-9F1F-7F25AE1B85B4"),
     New Guid("AC1D9DC8-E726-48B7-815C-5321DED2A7C3"),
     New Guid("3196D8E8-C58C-41E5-A055-0AC488BA60A1"),
     New Guid("0C795A90-0735-497A-A082-FE9CDFADEBD6"),
     New Guid("FBAAB9BE-CE30-4696-BF09-478EDB895250"),
     New Guid("A772101C-12F0-4E50-A146-B67E323B2434"),
     New Guid("A8516ED6-E9F6-463E-8919-FA4D654B922B"),
     New Guid("0AFB17F9-7AEB-4444-B16E-898F89F4315C"),
     New Guid("234D47B9-A189-414E-A072-A4A82A6D850D"),
     New Guid("FF1975FD-76DE-486C-888B-54E8FCD880E0"),
     New Guid("5B0A71D8-ED55-455B-BB99-2AB7D3B7A1CF"),
     New Guid("080E17ED-1E16-47BE-8639-4CD62EB8318E"),
     New Guid("05AC1337-57F5-4020-BE53-900B9BCC8F82"),
     New Guid("E892DDAE-C38F-4CA7-B520-05479A70B2EE"),
     New Guid("ED9DEF02-0A14-4D39-9CFF-A888A1977392"),
     New Guid("8016E44B-B677-4A81-986A-08962566B2DE"),
     New Guid("EE1D78AB-BBB0-4C24-892F-142DC9534EA2"),
     New Guid("C213B0E6-29B3-4B8D-A057-FAC4AABAB9AC"),
   New Guid("e0fbb2d8-0b63-4b69-beeb-49c8f32b761f"),
   New Guid("a19affc3-035d-47c8-860a-1717fc81a886"),
   New Guid("91EBEFC5-6238-41EF-AD72-DEE841A24A6F"),
   New Guid("8852E7CE-B86E-4B17-B099-2B96C6C9AAC9"),
   New Guid("e18f4f17-377b-499e-bd12-bfbc4764de6c ")
  }

    ''' <summary>
    ''' Indexes KeyArray directly by the enum's integer value. A DocTypeName cast from an integer
    ''' outside the array's bounds throws IndexOutOfRangeException instead of returning a default.
    ''' </summary>
    Public Shared ReadOnly Property DocTypeKey(forType As DocTypeName) As Guid
        Get
            Return KeyArray(CInt(forType))
        End Get
    End Property

    ''' <summary>
    ''' Array.IndexOf searches KeyArray linearly using Guid equality, so matching is by value and
    ''' ignores the letter case of the literals above. For example, the key stored second maps back
    ''' to BFABypass. An unknown key gives -1, which is turned into 0 and so into _None.
    ''' </summary>
    Public Shared Function DocTypeFromKey(forType As Guid) As DocTypeName
        Dim Index As Integer = Array.IndexOf(KeyArray, forType)
        If Index < 0 Then
            Index = 0
        End If
        Return CType(Index, DocTypeName)
    End Function

    ' keys to special folders
    Public Shared ReadOnly RootCatalogFolderKey As Guid = New Guid("6F62DD86-91F1-4B73-98F5-34BDA6BDBA08")
    Public Shared ReadOnly ContactImageFolderKey As Guid = New Guid("C493B2D1-8139-4D1C-84CB-26D2A8868E0C")
    Public Shared ReadOnly RoutedContentFolderKey As Guid = New Guid("3DD631B7-C63E-4D81-AA15-661D5354ADF4")

    ' type keys for special files
    Public Shared ReadOnly CatalogLogoFileKey As Guid = New Guid("C30FD1DA-2581-41A1-A85F-C1721D406849")
    Public Shared ReadOnly CatalogSysNotificationFileKey As Guid = New Guid("C3527D6C-2D98-4F3D-88F1-F316417E3B23")

    ''' <summary>
    ''' This key is one of the three seeded into the special-user list, and
    ''' CurrentSubcontractLineFacts compares against it to blank a vendor name.
    ''' </summary>
    Public Shared ReadOnly UnknownUserKey As Guid = New Guid("948612B7-D368-418B-B646-FFB3817BDB98")
    ''' <summary>
    ''' The shared constructor does not add this key to SpecialUserKeyList, so IsSpecialBradenexUser
    ''' returns False for it unless AddSpecialUser is called with it.
    ''' </summary>
    Public Shared ReadOnly SystemAdminAliasKey As Guid = New Guid("948612B7-FFFF-1111-FFFF-FFB3817BDB98")
    Public Shared ReadOnly BradenexATCUserKey As Guid = New Guid("6F62DD86-91F1-4B73-98F5-34BDA6BDBA08")
    Public Shared ReadOnly DocuSignUserKey As Guid = New Guid("9D5F289D-B132-41E9-ACE4-AF27C96E1BCA")

    ''' <summary>
    ''' Shared by all callers; every read and write shown takes a lock on this list instance itself.
    ''' </summary>
    Private Shared SpecialUserKeyList As New List(Of Guid)

    ''' <summary>
    ''' Shared field initializers run before this constructor, so the three user keys already hold
    ''' their values when they are added.
    ''' </summary>
    Shared Sub New()
        SpecialUserKeyList.AddRange(New Guid() {UnknownUserKey, BradenexATCUserKey, DocuSignUserKey})
    End Sub

    Public Shared Sub AddSpecialUser(thisUserIsSpecial As Guid)
        ' The outer check returns early once a key is already listed. The second check inside the
        ' lock stops two threads racing on the same new key from adding it twice.
        If Not IsSpecialBradenexUser(thisUserIsSpecial) Then
            SyncLock SpecialUserKeyList
                If Not SpecialUserKeyList.Contains(thisUserIsSpecial) Then
                    SpecialUserKeyList.Add(thisUserIsSpecial)
                End If
            End SyncLock
        End If
    End Sub

    ''' <summary>
    ''' Contains scans the list linearly; the lock keeps this read from overlapping an Add made in
    ''' AddSpecialUser.
    ''' </summary>
    Public Shared Function IsSpecialBradenexUser(whoNow As Guid) As Boolean
        SyncLock SpecialUserKeyList
            Return SpecialUserKeyList.Contains(whoNow)
        End SyncLock
    End Function

    ''' <summary>
    ''' Converts the text with General.ToGuid and defers to the Guid overload.
    ''' </summary>
    Public Shared Function IsSpecialBradenexUser(whoNow As String) As Boolean
        Return IsSpecialBradenexUser(General.ToGuid(whoNow))
    End Function

    ''' <summary>
    ''' Until SetDVFunction is called, this points at FakeDV. Every company and customer lookup in
    ''' TemplateSelectionFilter then yields an empty string, so the customer clause is never
    ''' written.
    ''' </summary>
    Shared usingDVFunction As Sys.DescribeValueDelegate = AddressOf FakeDV

    ''' <summary>
    ''' Ignores every argument and always returns an empty string; it only has to match the delegate
    ''' signature.
    ''' </summary>
    Friend Shared Function FakeDV(ByVal dvName As String, ByVal keyValue As String, ByVal dependsOn As String(), ByVal defValue As String) As String
        Return String.Empty
    End Function
    ''' <summary>
    ''' Pushes one delegate to three places: this class's field, sfCloudProvider's field, and
    ''' Sys.SetDescribeValueMethod. Each call replaces the earlier delegate; it does not add to it.
    ''' </summary>
    Public Shared Sub SetDVFunction(usingDV As Sys.DescribeValueDelegate)
        usingDVFunction = usingDV
        sfCloudProvider.usingDVFunction = usingDV
        Sys.SetDescribeValueMethod(usingDV)
    End Sub

    ''' <summary>
    ''' Wraps the single type code in an array, so the template-type test becomes an equality rather
    ''' than an in-list.
    ''' </summary>
    Public Shared Function TemplateSelectionFilter(ByVal ds As WebDataPortal.PMData, ByVal templateTypeCode As String) As String
        Return TemplateSelectionFilter(ds, New String() {templateTypeCode}, usingDVFunction)
    End Function

    ''' <summary>
    ''' Passes an empty array, so no TemplateType clause is written and only the row-based
    ''' conditions apply.
    ''' </summary>
    Public Shared Function TemplateSelectionFilter(ds As WebDataPortal.PMData) As String
        Return TemplateSelectionFilter(ds, New String() {}, usingDVFunction)
    End Function

    ''' <summary>
    ''' Builds the filter as clauses joined by AND: first the template-type list, then conditions
    ''' from the first DocMasterDetail row. ProjectDetail is consulted only when DocMasterDetail has
    ''' no rows. Most column tests take the form ISNULL(column, value) = value, so a template whose
    ''' column is null matches any value.
    ''' </summary>
    Public Shared Function TemplateSelectionFilter(ByVal ds As WebDataPortal.PMData, ByVal templateTypes() As String, DVFunction As Sys.DescribeValueDelegate) As String
        Dim FilterString As New Text.StringBuilder("")
        ' A Nothing or empty array adds no template-type clause. includeAnd is False because
        ' nothing precedes this clause.
        If Not (templateTypes Is Nothing OrElse templateTypes.Length = 0) Then
            FilterString.Append(FormatInList(templateTypes, False, "TemplateType"))
        End If
        If (ds.DocMasterDetail.Count > 0) Then
            Dim dmrow = ds.DocMasterDetail(0)
            Dim DocSubtype As String = String.Empty
            Dim ProjectSubtype As String = dmrow.ProjectSubtype.Trim
            Dim CustomerKey As String = String.Empty
            Dim RecipientComp As String = String.Empty
            If Not dmrow.IsSubtypeNull Then DocSubtype = dmrow.Subtype.Trim
            If Not ds.DocMasterDetail(0).IsNull("DivisionID") Then RecipientComp = dmrow.DivisionID
            ' When the row names a project but has no division, the company is looked up through
            ' the delegate and written back into the row's DivisionID. The caller's dataset is
            ' therefore changed as a side effect.
            If dmrow.Project.Trim.Length > 0 AndAlso RecipientComp.Trim.Length = 0 Then
                RecipientComp = DVFunction("ProjectCompany", dmrow.Project, Nothing, String.Empty)
                dmrow.DivisionID = RecipientComp
            End If
            If FilterString.Length > 0 Then FilterString.Append(" AND ")
            ' Example: with company ACME, a template whose DivisionID is null, blank or ACME
            ' passes, and one with WEST does not. Single quotes are doubled so a value like A'B
            ' stays inside the literal as A''B.
            FilterString.AppendFormat(" (DocTypeKey ='{0}' OR DocTypeKey ='{2}') AND TRIM(ISNULL(DivisionID,'{1}')) IN ('','{1}' ) ",
                                      dmrow.DocTypeKey, RecipientComp.Trim.Replace("'", "''"), Guid.Empty)

            ' Because of ISNULL, templates with a null Subtype match any subtype, while a blank
            ' but non-null Subtype fails the test. The leading AND is always needed here because
            ' the document-type clause was just written.
            If DocSubtype.Length > 0 Then FilterString.AppendFormat(" AND ISNULL(Subtype,'{0}') = '{0}' ", DocSubtype.Replace("'", "''"))
            If ProjectSubtype.Length > 0 Then FilterString.AppendFormat(" AND ISNULL(ProjectSubtype,'{0}') = '{0}' ", ProjectSubtype.Replace("'", "''"))
            ' The customer is looked up only when the row names a project. The clause that follows
            ' is written only if the lookup returned text.
            If dmrow.Project.Trim.Length > 0 Then CustomerKey = DVFunction("ProjectCustomer", dmrow.Project, Nothing, String.Empty)
            If CustomerKey.Length > 0 Then FilterString.AppendFormat(" AND TRIM(ISNULL(CustomerID,'{0}')) = '{0}' ", CustomerKey.Replace("'", "''"))
            dmrow = Nothing
        ElseIf ds.ProjectDetail.Count > 0 Then
            Dim prjrow = ds.ProjectDetail(0)
            Dim DocSubtype As String = ""
            If Not prjrow.IsSubtypeNull Then DocSubtype = prjrow.Subtype.Trim
            Dim CustomerKey As String = String.Empty
            Dim RecipientComp As String = String.Empty
            If prjrow.Project.Trim.Length > 0 Then
                RecipientComp = DVFunction("ProjectCompany", prjrow.Project, Nothing, String.Empty)
                CustomerKey = DVFunction("ProjectCustomer", prjrow.Project, Nothing, String.Empty)
            End If
            If RecipientComp.Length > 0 Then
                If FilterString.Length > 0 Then FilterString.Append(" AND ")
                FilterString.AppendFormat(" TRIM(ISNULL(DivisionID,'{0}')) IN ('','{0}')  ", RecipientComp.Trim.Replace("'", "''"))
            End If
            ' The joiner depends on whether the builder already holds text, so the filter never
            ' starts with a dangling AND.
            If DocSubtype.Length > 0 Then FilterString.AppendFormat(If(FilterString.Length > 0, " AND ", " ") & "ISNULL(ProjectSubtype,'{0}') = '{0}' ", DocSubtype.Replace("'", "''"))
            If CustomerKey.Length > 0 Then FilterString.AppendFormat(If(FilterString.Length > 0, " AND ", " ") & "TRIM(ISNULL(CustomerID,'{0}')) = '{0}' ", CustomerKey.Trim.Replace("'", "''"))
            prjrow = Nothing
        End If
        ' Returns an empty string when no type codes were given and neither table has rows, which
        ' leaves the selection unfiltered.
        Return FilterString.ToString
    End Function

    ''' <summary>
    ''' Wraps each literal as Convert(literal, 'System.Guid') so that a Guid column is compared as a
    ''' Guid rather than as text. In the format, {0} receives the separator and {1} receives the
    ''' literal.
    ''' </summary>
    Public Shared Function FormatInList(keyList As List(Of Guid), includeAnd As Boolean, testField As String) As String
        Return FormatInList(keyList, includeAnd, testField, "{0}Convert({1}, 'System.Guid')")
    End Function
    Public Shared Function FormatInList(keyList As List(Of Guid), includeAnd As Boolean, testField As String, memberFormat As String) As String
        ' VB declares arrays by upper bound, so the array length equals keyList.Count. An empty
        ' list gives a zero-length array, which leads to the FALSE result below.
        Dim newArray(keyList.Count - 1) As String
        Dim index As Integer = 0
        For Each key As Guid In keyList
            newArray(index) = key.ToString
            index += 1
        Next
        Return FormatInList(newArray, includeAnd, testField, memberFormat)
    End Function

    ''' <summary>
    ''' The default format writes the separator, a space, then the literal.
    ''' </summary>
    Public Shared Function FormatInList(keyList As String(), includeAnd As Boolean, testField As String) As String
        Return FormatInList(keyList, includeAnd, testField, "{0} {1}")
    End Function
    ''' <summary>
    ''' Core overload that every other FormatInList call ends in. Literals come from
    ''' DataAccessLayerBase.DBLiteral. Example: keys a and b with testField T and the default format
    ''' give "T in (  A, B)", where A and B are DBLiteral's output.
    ''' </summary>
    Public Shared Function FormatInList(keyList As String(), includeAnd As Boolean, testField As String, memberFormat As String) As String
        Dim newString As New Text.StringBuilder(1000)
        If includeAnd Then newString.Append(" AND ")
        ' An empty list writes FALSE, so the filter matches no rows instead of producing an
        ' invalid "in ()". The leading AND is still included when requested.
        If keyList.Count = 0 Then
            FormatInList = newString.ToString & "FALSE "
        ElseIf keyList.Count = 1 Then
            ' A single key is written as "field = literal", with memberFormat applied to the
            ' literal.
            newString.AppendFormat("{0} = {1} ", testField, String.Format(memberFormat, String.Empty, DataAccessLayerBase.DBLiteral(keyList(0))).Trim)
            FormatInList = newString.ToString
        Else
            newString.AppendFormat("{0} in (", testField)
            ' The first member gets a space as its separator and later members get a comma, so the
            ' list never begins with a comma.
            Dim leader As Char = " "c
            For Each key As String In keyList
                newString.AppendFormat(memberFormat, leader, DataAccessLayerBase.DBLiteral(key))
                leader = ","c
            Next
            newString.Append(")")
            FormatInList = newString.ToString
        End If
    End Function

    ''' <summary>
    ''' Returns the first disallowed character as a one-character string, or an empty string when
    ''' there is none or the input is Nothing. Callers can therefore test the length. For example,
    ''' "a/b:c" returns "/".
    ''' </summary>
    Public Shared Function CatalogFileNameCheck(checkFN As String) As String
        Dim fncheck As String = String.Empty
        If Not checkFN Is Nothing Then
            Dim FoundIndex As Integer = checkFN.IndexOfAny(InvalidCatalogFileNameChars)
            If FoundIndex >= 0 Then fncheck = checkFN.Substring(FoundIndex, 1)
        End If
        Return fncheck
    End Function
    Public Shared InvalidCatalogFileNameChars() As Char = {":"c, "\"c, "/"c, "<"c, ">"c, "|"c}

    ''' <summary>
    ''' Reads a semicolon-separated string by position: application number, invoice number, type,
    ''' status, gross, retainage, tax, net and source. Codes are normalized only when there are more
    ''' than four parts.
    ''' </summary>
    Public Class AIAInvoiceFacts
        Public ReadOnly ApplicationNum As String
        Public ReadOnly InvoiceNum As String
        Public ReadOnly InvoiceType As String
        Public ReadOnly InvoiceStatus As String
        Public ReadOnly GrossAmount As Decimal
        Public ReadOnly RetAmount As Decimal
        Public ReadOnly TaxAmount As Decimal
        Public ReadOnly NetAmount As Decimal
        Public ReadOnly Source As String
        Public ReadOnly lReversable As Boolean = False
        Public ReadOnly IsValid As Boolean = False
        Public ReadOnly FactCount As Integer

        ''' <summary>
        ''' The comparison ignores case. When the input has fewer than nine parts, Source stays
        ''' Nothing, and this returns False.
        ''' </summary>
        Public Function IsXTS() As Boolean
            Return (String.Compare(Source, "XTS", True) = 0)
        End Function
        ''' <summary>
        ''' XTS invoices report the net amount; all others report the gross amount.
        ''' </summary>
        Public Function InvoiceAmount() As Decimal
            If IsXTS() Then
                Return NetAmount
            Else
                Return GrossAmount
            End If
        End Function

        ''' <summary>
        ''' Splitting a Nothing argument throws NullReferenceException, so callers must pass a
        ''' string.
        ''' </summary>
        Public Sub New(ByVal BillInfo As String)
            Dim BillArray() As String = BillInfo.Split(";"c)
            FactCount = BillArray.Length
            ' Trimming and code mapping happen only when there are at least five parts. Shorter
            ' inputs keep their raw, untrimmed text.
            If BillArray.Length > 4 Then
                For i As Integer = 0 To BillArray.Length - 1
                    BillArray(i) = BillArray(i).Trim
                Next
                If (String.Compare(BillArray(2), "REVD", True) = 0) Then BillArray(2) = "Reversed"
                If (String.Compare(BillArray(2), "REVR", True) = 0) Then BillArray(2) = "Reversal"
                ' Any status starting with O is also treated as posted; for example, "Open"
                ' becomes "Posted".
                If (String.Compare(BillArray(3), "PO", True) = 0 OrElse BillArray(3).StartsWith("O", StringComparison.CurrentCultureIgnoreCase)) Then BillArray(3) = "Posted"
                If (String.Compare(BillArray(3), "RP", True) = 0) Then BillArray(3) = "Reversed (pending action in accounting)"
                If (String.Compare(BillArray(3), "CL", True) = 0) Then BillArray(3) = "Closed"
                If (String.Compare(BillArray(3), "PR", True) = 0) Then BillArray(3) = "Printed (unposted)"
                If BillArray.Length > 8 Then Source = BillArray(8)
                ' Checked after the mapping above. For example, "1;INV9;AIA;PO;100" has type AIA
                ' and status Posted, so it is reversible.
                lReversable = ((String.Compare(BillArray(2), "AIA", True) = 0 OrElse String.Compare(BillArray(2), "Invoice", True) = 0) AndAlso String.Compare(BillArray(3), "Posted", True) = 0)
                ' A reversed entry whose status is Posted has its two fields swapped. The type
                ' becomes "Posted" and the status becomes "Reversed".
                If Not lReversable AndAlso (String.Compare(BillArray(2), "Reversed", True) = 0 AndAlso String.Compare(BillArray(3), "POSTED", True) = 0) Then
                    BillArray(2) = BillArray(3)
                    BillArray(3) = "Reversed"
                End If
            End If
            If BillArray.Length > 0 Then ApplicationNum = BillArray(0)
            If BillArray.Length > 1 Then InvoiceNum = BillArray(1)
            If BillArray.Length > 2 Then InvoiceType = BillArray(2)
            If BillArray.Length > 3 Then InvoiceStatus = BillArray(3)
            ' A failed TryParse leaves the amount at zero without throwing; parsing uses the
            ' current culture.
            If BillArray.Length > 4 Then Decimal.TryParse(BillArray(4), GrossAmount)
            If BillArray.Length > 5 Then Decimal.TryParse(BillArray(5), RetAmount)
            If BillArray.Length > 6 Then Decimal.TryParse(BillArray(6), TaxAmount)
            If BillArray.Length > 7 Then Decimal.TryParse(BillArray(7), NetAmount)
            If BillArray.Length > 8 Then Source = BillArray(8)
            ' Source comes only from the ninth part, so any XTS string has nine parts and passes.
            ' Other sources need at least eight parts.
            IsValid = (BillArray.Length > If(IsXTS(), 4, 7))
        End Sub

    End Class
    ''' <summary>
    ''' Reads a semicolon-separated string by position: subcontract number, count, line type, vendor
    ''' name, subcontract DMK and vendor key.
    ''' </summary>
    Public Class CurrentSubcontractLineFacts
        Public ReadOnly SubcontractNum As String
        Public ReadOnly SubcontractCnt As Integer
        Public ReadOnly LineType As String
        Public ReadOnly VendorName As String
        Public ReadOnly SubcontractDMK As Guid
        Public ReadOnly VendorKey As Guid
        Public ReadOnly FactCount As Integer

        Public Sub New(ByVal Info As String)
            Dim InfoArray() As String = Info.Split(";"c)
            FactCount = InfoArray.Length
            ' VendorKey is parsed first because the vendor-name assignment below compares against
            ' it.
            If InfoArray.Length > 5 Then
                VendorKey = General.ToGuid(InfoArray(5))
            End If
            If InfoArray.Length > 0 Then SubcontractNum = InfoArray(0)
            ' CInt throws InvalidCastException if the second part is not numeric.
            If InfoArray.Length > 1 Then SubcontractCnt = CInt(InfoArray(1))
            If InfoArray.Length > 2 Then LineType = InfoArray(2)
            ' The vendor name is left blank when the vendor key equals UnknownUserKey.
            If InfoArray.Length > 3 Then VendorName = CStr(IIf(VendorKey.Equals(UnknownUserKey), "", InfoArray(3)))
            If InfoArray.Length > 4 Then SubcontractDMK = General.ToGuid(InfoArray(4))
        End Sub
    End Class


End Class
End Namespace
