''' <summary>
''' Picks the screens whose customizations (CSTData of the external database package) are applied:
''' a screen left unchecked gets CST-&lt;screen&gt; = 0 in the system database's xsfConfig, which
''' the package engine honours.
''' </summary>
Public Class frmSelectCST

    ''' <summary>
    ''' Relative path that Load appends directly to the result of GetInstallCDPath() to locate the
    ''' package XML.
    ''' </summary>
    Public Const PackageFile As String = "PackageData\sf4c_package_2.xml"

    ''' <summary>
    ''' This is read from configuration on every access, so Load and OK both use whatever
    ''' SQLSOLSYSDBN holds at that moment.
    ''' </summary>
    Private ReadOnly Property SysDbName As String
        Get
            Return cfgLogic.GetCfgItemValue("SQLSOLSYSDBN")
        End Get
    End Property

    ''' <summary>The distinct screen IDs of the package's customization rows.</summary>
    Public Shared Function PackageScreens(ByVal fn As String) As List(Of String)
        Dim screens As New List(Of String)
        Dim ds As New Bradenex.ApplyPackageSupport.RawSchema
        ds.ReadXml(fn, XmlReadMode.InferSchema)
        ' Both tables are scanned. A table that is absent or lacks a ScreenID column is skipped,
        ' so a package with neither table gives an empty list. For example, A in CSTList plus A
        ' and B in CSTData gives the list A, B.
        For Each tblName As String In {"CSTList", "CSTData"}
            Dim tbl As DataTable = ds.Tables(tblName)
            If tbl Is Nothing OrElse Not tbl.Columns.Contains("ScreenID") Then Continue For
            For Each dr As DataRow In tbl.Rows
                ' Null ScreenIDs are ignored, and a repeated ID is added only once.
                If Not dr.IsNull("ScreenID") AndAlso Not screens.Contains(CStr(dr("ScreenID"))) Then screens.Add(CStr(dr("ScreenID")))
            Next
        Next
        screens.Sort()
        Return screens
    End Function

    Private Sub frmSelectCST_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim fn As String = cfgLogic.GetInstallCDPath() & PackageFile
        Try
            Dim connected As Boolean = cfgLogic.DBExists(Nothing, SysDbName)
            For Each screenID As String In PackageScreens(fn)
                ' If the database is unreachable, every screen starts checked. Otherwise a screen
                ' starts unchecked only when its stored value is exactly "0", so a missing key or
                ' any other value shows as checked.
                Dim wanted As Boolean = Not connected OrElse cfgLogic.GetCfgKeyValFromDB(SysDbName, "CST-" & screenID) <> "0"
                clbScreens.Items.Add(screenID, wanted)
            Next
            ' The list is still filled so the screens are visible, but OK is disabled because
            ' nothing could be stored.
            If Not connected Then
                lblInfo.Text = "Target database not accessible -- check configuration: " & SysDbName
                btnOK.Enabled = False
            End If
        Catch ex As Exception
            lblInfo.Text = "Could not read " & fn & ": " & ex.Message
            btnOK.Enabled = False
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim failed As Integer = 0
        For i As Integer = 0 To clbScreens.Items.Count - 1
            ' Every item is written, checked as "1" and unchecked as "0". The loop keeps going
            ' after a failure so that every key is attempted.
            If Not cfgLogic.SaveCfgKeyValToDB(SysDbName, "CST-" & CStr(clbScreens.Items(i)), If(clbScreens.GetItemChecked(i), "1", "0")) Then failed += 1
        Next
        If failed > 0 Then
            MsgBox("The selection could not be stored -- see log", MsgBoxStyle.OkOnly, Me.Text)
            ' The dialog stays open with its checks intact for a retry. Keys that were already
            ' written stay stored.
            Return
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
