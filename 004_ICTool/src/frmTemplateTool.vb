''' <summary>
''' Tools|Template Tool: the site's document templates (dbo.xsfDocTemplate in SQLDBN), their
''' descriptions and flags edited in place, and a template's file stored into its row.
''' </summary>
Public Class frmTemplateTool

    ''' <summary>
    ''' Typed dataset whose xsfDocTemplate table the grid binds to. It is reused across refreshes.
    ''' </summary>
    Private ReadOnly dsConfigData As New ConfigControl
    Private ReadOnly oDAL As New SiteDAL

    Private Sub ShowStatus(ByVal msg As String)
        lblStatus.Text = msg
        ' Refresh repaints the label at once, because the UI thread is busy with the database work
        ' that follows.
        lblStatus.Refresh()
    End Sub

    Private Sub frmTemplateTool_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The form is shown before the blocking connect so the status text can be seen.
        Me.Visible = True
        ShowStatus("Connecting...")
        Dim sqlcon As SqlClient.SqlConnection = cfgLogic.ConnectToSql("SQLSERVER")
        If sqlcon Is Nothing Then
            MsgBox("Could not connect", MsgBoxStyle.OkOnly, "Template Tool")
            Close()
            Return
        End If
        ' The database name from SQLDBN is appended to the server's connection string. Only the
        ' string is kept, and the temporary connection is closed.
        oDAL.connectionString = sqlcon.ConnectionString & ";Database=" & cfgLogic.GetCfgItemValue("SQLDBN")
        sqlcon.Close()
        oDAL.SetDirectConnection()
        RefreshGrid()
    End Sub

    Private Sub RefreshGrid()
        ShowStatus("Loading templates...")
        Try
            ' Clearing first stops rows from piling up when RefreshGrid runs again after a Save.
            dsConfigData.xsfDocTemplate.Clear()
            oDAL.LoadSiteTemplateList(dsConfigData)
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' An error starting with "Invalid object" is reworded as a missing table. Any load
            ' failure closes the form.
            If msg Like "Invalid object*" Then msg = "Document template table does not exist"
            MsgBox(msg, MsgBoxStyle.OkOnly, "Template Tool")
            Close()
            Return
        End Try
        dgTemplates.DataSource = dsConfigData.xsfDocTemplate
        ShowStatus(dsConfigData.xsfDocTemplate.Rows.Count & " templates")
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' This commits a cell still being edited so that SaveTemplateList sees it.
        dgTemplates.EndEdit()
        ShowStatus("Saving...")
        ' After a successful save the list is reloaded from the database. On failure the grid
        ' keeps the unsaved edits.
        If oDAL.SaveTemplateList(dsConfigData) Then
            RefreshGrid()
        Else
            ShowStatus("Save failed: " & oDAL.LastSqlResult)
        End If
    End Sub

    Private Sub btnStoreFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStoreFile.Click
        If dgTemplates.CurrentRow Is Nothing Then Return
        Dim row As DataRow = CType(dgTemplates.CurrentRow.DataBoundItem, DataRowView).Row
        If ofdTemplate.ShowDialog(Me) <> DialogResult.OK Then Return
        ShowStatus("Storing " & ofdTemplate.FileName)
        ' The whole file is read into memory and stored under the row's TemplateKey. The grid is
        ' not reloaded afterwards.
        If oDAL.StoreDocTemplateData(CType(row("TemplateKey"), Guid), IO.File.ReadAllBytes(ofdTemplate.FileName)) Then
            ShowStatus(String.Format("Stored {0} in {1}", ofdTemplate.FileName, row("TemplateName")))
        Else
            ShowStatus("Store failed: " & oDAL.LastSqlResult)
        End If
    End Sub

End Class
