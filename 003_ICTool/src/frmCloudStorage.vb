' Edits the rows of a SQL table of cloud storage settings in a data grid. On load it merges the
' shared config data, connects to the server and adds the database name from config to the
' connection string, which both the data layer object and the table adapter use. It then fills the
' grid, and each save writes the grid's changes back and reloads it. A failed connection or fill
' shows a message and closes the form, and the name box filters rows by drive name.
Imports System.Data.SqlClient
Imports System.Runtime.Remoting
Imports ICTool.ConfigControlTableAdapters
Imports UtilityToolkit

Public Class frmCloudStorage
    Private ReadOnly sfDatabaseNameCFGTag As String = "SQLDBN"

    Dim _sfDBN As String = String.Empty
    Dim sqlcon As SqlClient.SqlConnection
    Dim oDAL As New SiteDAL

    ''' <summary>
    ''' Reads the database name from config on first use and caches it, so an empty config value is
    ''' looked up again on every call.
    ''' </summary>
    Private ReadOnly Property sfDBN() As String
        Get
            If _sfDBN.Length = 0 Then _sfDBN = cfgLogic.GetCfgItemValue(sfDatabaseNameCFGTag)
            Return _sfDBN
        End Get
    End Property
    Private Sub ShowStatus(ByVal msg As String)

        ToolStripStatusLabel1.Text = msg
        StatusStrip1.Refresh()

    End Sub

    Private Sub frmCloudStorage_Load(sender As Object, e As EventArgs) Handles Me.Load
        dsConfigData.Merge(cfgLogic.controlData)
        Me.Visible = True

        sqlcon = cfgLogic.ConnectToSql("SQLSERVER")
        ShowStatus("Connecting...")

        If sqlcon Is Nothing Then
            MsgBox("Could not connect", vbOKOnly, "Cloud Storage Settings Tool")
            Close()
        Else
            ' The server connection string gets a Database clause, so the table adapter in
            ' RefreshGrid uses this same connection string.
            oDAL.connectionString = sqlcon.ConnectionString + ";Database=" + sfDBN
            oDAL.SetDirectConnection()
            ShowStatus("Loading site template list...")
            RefreshGrid()
        End If

    End Sub
    Private Sub RefreshGrid()

        ShowStatus("Loading XTS Actions ...")
        Try
            XsfCloudStoreTableAdapter.Connection.ConnectionString = oDAL.connectionString
            XsfCloudStoreTableAdapter.Fill(dsConfigData.xsfCloudStore)
        Catch fsce As ConstraintException
            ' A constraint failure while filling adds details from the dataset to the error
            ' message before the form closes.
            Dim msg As String = fsce.Message & vbCrLf & DataAccessLayerBase.FindConstraintError(dsConfigData, "", Nothing)
            MsgBox(msg)
            Close()
            Exit Sub
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' An "Invalid object" error from the server is shown as a missing table.
            If msg Like "Invalid object*" Then
                msg = "Cloud Storage Settings table does not exist"
            End If
            msg &= vbCrLf & oDAL.connectionString
            MsgBox(msg)
            Close()
            Exit Sub
        End Try

        ShowStatus("Updating grid...")

        ShowStatus("Ready...")
        dgConfig.Refresh()

    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click

        Dim dRow As ConfigControl.xtsConfigRow = dsConfigData.xtsConfig.FindByPartnerTypeValueName("*", "DecryptKey")
        Dim mdk As String = cfgLogic.GetCfgItemValue("MachineDecryptionKey")


        ShowStatus("Saving...")
        ' Update sends the added, changed and deleted rows of the table, and the reload then shows
        ' what the server holds.
        XsfCloudStoreTableAdapter.Update(dsConfigData.xsfCloudStore)

        RefreshGrid()

    End Sub

    ''' <summary>
    ''' Prefills each new grid row by column position, with a fresh Guid in column 0 and a path
    ''' template in column 7.
    ''' </summary>
    Private Sub NewRow_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgConfig.DefaultValuesNeeded
        With e.Row
            .Cells(0).Value = Guid.NewGuid()
            .Cells(1).Value = "E"
            .Cells(2).Value = "Box"
            .Cells(3).Value = ""
            .Cells(4).Value = ""
            .Cells(5).Value = ""
            .Cells(6).Value = ""
            .Cells(7).Value = "/Integrated Projects/$ProjectID - $ProjectName/"
            .Cells(8).Value = True
        End With

    End Sub
    Private Sub SetFilter()
        Dim sFilter As String = tsTxtNameFilter.Text
        ' An empty box becomes "*", which the LIKE filter treats as matching every row.
        If sFilter.Length = 0 Then sFilter = "*"

        ' Single quotes are doubled so the text stays a literal, e.g. Drive's becomes 'Drive''s'.
        Dim sBSFilter As String = String.Format("  (DriveName LIKE '{0}') ", sFilter.Replace("'", "''"))
        bsGrid.Filter = sBSFilter
        dgConfig.ReadOnly = False
        dgConfig.AllowUserToDeleteRows = True
    End Sub

    Private Sub tsTxtNameFilter_Click(sender As Object, e As EventArgs) Handles tsTxtNameFilter.TextChanged, tsTxtNameFilter.Leave
        'This is the filter toolStripTextbox

        SetFilter()

    End Sub

    ''' <summary>
    ''' Shows grid columns 1, 3 and 5.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        dgConfig.Columns(1).Visible = True
        dgConfig.Columns(3).Visible = True
        dgConfig.Columns(5).Visible = True

    End Sub
End Class
