Imports System.Data.SqlClient

''' <summary>
''' XTS configuration values (dbo.xtsConfig in SQLDBN) edited in a grid; the defaults from the
''' install's control data (xtsDefaults) are added for every value the database lacks.
''' CreateDefaultConfig stores those defaults without showing the form.
''' </summary>
Public Class frmXTSConfig

    Private adapter As SqlDataAdapter
    Private ReadOnly xtsConfig As New DataTable("xtsConfig")

    Private Sub ShowStatus(ByVal msg As String)
        lblStatus.Text = msg
        ' Refresh repaints the label at once. The connect, load and save run on the form's thread,
        ' which would otherwise delay painting until they finish.
        lblStatus.Refresh()
    End Sub

    Private Sub frmXTSConfig_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The form is made visible before connecting so "Connecting..." can be seen during the
        ' connection.
        Me.Visible = True
        ShowStatus("Connecting...")
        Try
            If Not Initialize() Then
                MsgBox("Could not connect", MsgBoxStyle.OkOnly, "XTS Configuration")
                Close()
                Return
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' SQL Server reports a missing table as "Invalid object name ...", so that message is
            ' replaced by advice to publish with XTS enabled.
            If msg Like "Invalid object*" Then msg = "XTS Configuration table does not exist - publish the site with XTS enabled and then try again!"
            MsgBox(msg, MsgBoxStyle.OkOnly, "XTS Configuration")
            Close()
            Return
        End Try
        ' Bound only after a successful load, so the grid shows the database rows together with
        ' the defaults added but not yet saved.
        dgConfig.DataSource = xtsConfig
        ShowStatus(xtsConfig.Rows.Count & " values")
    End Sub

    ''' <summary>Stores the default XTS configuration values the database lacks.</summary>
    Public Sub CreateDefaultConfig()
        Try
            If Initialize() Then
                ' Initialize leaves the added defaults as new rows, so Update inserts just those
                ' and skips the unchanged rows read from the database. Errors, including those
                ' from Initialize, are only logged.
                adapter.Update(xtsConfig)
                cfgLogic.HandleLogMsg("XTS default configuration stored")
            End If
        Catch ex As Exception
            cfgLogic.HandleLogMsg("XTS default configuration not stored: " & ex.Message)
        End Try
    End Sub

    Private Function Initialize() As Boolean
        Dim sqlcon As SqlConnection = cfgLogic.ConnectToSql("SQLSERVER")
        If sqlcon Is Nothing Then Return False
        sqlcon.ChangeDatabase(cfgLogic.GetCfgItemValue("SQLDBN"))
        adapter = New SqlDataAdapter("SELECT XTSValueKey, PartnerType, ValueName, ValueType, ValueLength, Value FROM dbo.xtsConfig ORDER BY PartnerType, ValueName", sqlcon)
        ' Nothing here keeps the builder, but constructing it attaches it to the adapter. The
        ' adapter then derives the INSERT, UPDATE and DELETE commands that Update needs from the
        ' SELECT, which requires the selected columns to include the table's key.
        Dim builder As New SqlCommandBuilder(adapter)
        ' Clearing first keeps a repeated Initialize from leaving old rows beside the freshly
        ' filled ones.
        xtsConfig.Clear()
        adapter.Fill(xtsConfig)
        AddDefaults()
        Return True
    End Function

    ''' <summary>Adds a row for each default (by partner type and value name) not yet in the table.</summary>
    Private Function AddDefaults() As Integer
        Dim added As Integer = 0
        Dim defaults As DataTable = cfgLogic.controlData.Tables("xtsDefaults")
        If defaults Is Nothing Then Return 0
        For Each d As DataRow In defaults.Rows
            ' Both values are quoted for the Select filter with embedded apostrophes doubled, so a
            ' value name Type'A is matched as 'Type''A'.
            Dim filter As String = String.Format("PartnerType = '{0}' AND ValueName = '{1}'", CStr(d("PartnerType")).Replace("'", "''"), CStr(d("ValueName")).Replace("'", "''"))
            If xtsConfig.Select(filter).Length > 0 Then Continue For
            Dim r As DataRow = xtsConfig.NewRow()
            For Each col As DataColumn In xtsConfig.Columns
                ' Only columns present in both tables and non-null in the default are copied; the
                ' rest stay null.
                If defaults.Columns.Contains(col.ColumnName) AndAlso Not d.IsNull(col.ColumnName) Then r(col) = d(col.ColumnName)
            Next
            ' A default without its own key gets a new Guid, and a missing ValueLength becomes -1,
            ' before the row is added as new.
            If r.IsNull("XTSValueKey") Then r("XTSValueKey") = Guid.NewGuid()
            If r.IsNull("ValueLength") Then r("ValueLength") = -1
            xtsConfig.Rows.Add(r)
            added += 1
        Next
        Return added
    End Function

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' EndEdit commits the cell still being edited into the table so Update sees it.
        dgConfig.EndEdit()
        ShowStatus("Saving...")
        Try
            adapter.Update(xtsConfig)
            ' After a successful save the table is re-read, so the grid shows what the database
            ' now holds. On failure the pending changes stay in the table for another try.
            xtsConfig.Clear()
            adapter.Fill(xtsConfig)
            ShowStatus("Saved")
        Catch ex As Exception
            ShowStatus("Save failed: " & ex.Message)
        End Try
    End Sub

End Class
