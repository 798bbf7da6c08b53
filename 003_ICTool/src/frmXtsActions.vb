' Loads XTS action rows from a SQL Server database into a grid, adds any default actions the
' database lacks, and writes grid edits back. Both the form's Load event and CreateDefaultActions
' go through Initialize, which builds the connection string and then calls RefreshGrid.
' RefreshGrid fills the table and sets _gridLoaded only if that fill succeeds, then appends
' default rows whose key is not already present. Saving pushes pending row changes to the database
' and reloads the grid, so default rows added in memory are inserted on the next save.
Imports UtilityToolkit

Public Class frmXtsActions

#Region "Members"

    Private ReadOnly sfDatabaseNameCFGTag As String = "SQLDBN"
    Private _sfDBN As String = String.Empty

    Private sqlcon As SqlClient.SqlConnection
    Private oDAL As New SiteDAL
    Private _gridLoaded As Boolean = False
#End Region

    Private ReadOnly Property sfDBN As String
        Get
            ' if we already have it from sql just return it
            If _sfDBN.Length = 0 Then _sfDBN = cfgLogic.GetCfgItemValue(sfDatabaseNameCFGTag)
            Return _sfDBN
        End Get
    End Property

    Private Sub ShowStatus(msg As String)
        ToolStripStatusLabel1.Text = msg
        StatusStrip1.Refresh()
    End Sub

    Private Sub frmXtsActions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Visible = True
        ' A failed connection closes the form at once.
        If Not Initialize() Then
            MsgBox("Could not connect", MsgBoxStyle.OkOnly, "XTS Actions Tool")
            Me.Close()
            Return
        End If


    End Sub

    Public Sub CreateDefaultActions()
        ' Defaults added by RefreshGrid are still pending inserts, so saving right after a
        ' successful load writes them to the database.
        If Initialize() AndAlso _gridLoaded Then
            tsbSave_Click(Me, New EventArgs)
        End If
    End Sub

    'for now the config data comes right from the file.
    Private Function Initialize() As Boolean

        Me.dsConfigData.Merge(cfgLogic.controlData)
        sqlcon = cfgLogic.ConnectToSql("SQLSERVER")
        ShowStatus("Connecting...")
        If sqlcon Is Nothing Then Return False
        ' The DAL and, through RefreshGrid, the table adapter both use this combined string, so
        ' the database name must be known before any fill.
        oDAL.connectionString = sqlcon.ConnectionString & ";Database=" & sfDBN

        oDAL.SetDirectConnection()

        ShowStatus("Loading site template list...")
        RefreshGrid()
        Return True
    End Function

    Private Sub RefreshGrid()
        Dim cr As ConfigControl.xtsActionRow
        ' Cleared before the fill so that either error path, which closes the form, leaves it
        ' False.
        _gridLoaded = False
        ShowStatus("Loading XTS Actions ...")

        Try

            XtsActionTableAdapter.Connection.ConnectionString = oDAL.connectionString

            XtsActionTableAdapter.Fill(Me.dsConfigData.xtsAction)

        Catch ex As Data.ConstraintException
            Dim msg = ex.Message
            msg = msg & vbCrLf & DataAccessLayerBase.FindConstraintError(Me.dsConfigData, "", Nothing)
            'need a screen here
            MsgBox(msg)

            Me.Close()

            Return


        Catch ex As Exception

            Dim msg = ex.Message
            ' SQL Server reports a missing table with an "Invalid object name" message.
            If msg Like "Invalid object*" Then
                msg = "XTS Actions table does not exist - publish the site with XTS enable and then try again!"
            Else
                msg = msg & vbCrLf & oDAL.connectionString
            End If
            MsgBox(msg)

            Me.Close()

            Return

        End Try
        _gridLoaded = True
        'load with initial valus for ui mainly
        ShowStatus("Updating grid...")
        Dim lastStarted = 0
        Dim initDate As New Date(2001, 12, 31)

        ' For example, a default whose TDActionKey is not in the loaded table is added with an
        ' empty GUID, a zero count, the current time and 2001-12-31 for both remaining dates,
        ' while existing keys are left untouched.
        For Each cd In Me.dsConfigData.xtsActionDefaults
            cr = Me.dsConfigData.xtsAction.FindByTDActionKey(cd.TDActionKey)
            If cr Is Nothing Then
                cr = Me.dsConfigData.xtsAction.AddxtsActionRow(cd.TDActionKey, Guid.Empty, cd.TDGroup, cd.TDActionType, cd.TDStatus,
                                                               cd.Recurs, cd.TDGet, cd.TDSend, cd.DeltaSince, 0, Now, initDate, initDate, Nothing)
            End If

        Next

        ShowStatus("Ready...")
        Me.dgConfig.Refresh()
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        Dim r As ConfigControl.xtsConfigRow = Me.dsConfigData.xtsConfig.FindByPartnerTypeValueName("*", "DecryptKey")

        Dim defEkey = cfgLogic.GetCfgItemValue("MachineDecryptionKey")

        ShowStatus("Saving...")
        ' save any changes
        Me.XtsActionTableAdapter.Update(Me.dsConfigData.xtsAction)

        ' Reloading re-adds any defaults that are still missing.
        RefreshGrid()

    End Sub
    ''' <summary>
    ''' add defaults for a new entry
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NewRow_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgConfig.DefaultValuesNeeded
        ' Cells are set by position, so these indexes must match the grid's column order.
        With e.Row
            .Cells(0).Value = Guid.NewGuid
            .Cells(2).Value = Guid.Empty
            .Cells(3).Value = "(new)"
            .Cells(4).Value = "H"
            .Cells(5).Value = "NA"
            .Cells(6).Value = False 'td get
            .Cells(7).Value = False 'td send
            .Cells(8).Value = False
            .Cells(9).Value = 0
            .Cells(10).Value = Now

        End With
    End Sub

End Class
