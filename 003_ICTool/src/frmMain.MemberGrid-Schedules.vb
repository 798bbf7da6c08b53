' Handles the main configuration form's menu commands for editing site resource files and builds a
' deployment signing certificate from a batch template. It keeps schedule spinners (in hours) and
' their minute text boxes in step, and validates the member-server grid bound to
' ConfigControl.FarmPoint. The three file editors share one pattern: resolve site resources, then,
' if the resolved resource is not custom, copy a starting file into a folder named for this
' machine before opening it in Notepad. Spinner ValueChanged handlers write minutes into text
' boxes, and those boxes' TextChanged handlers convert minutes back into spinner hours, so each
' edit makes a round trip. Grid rows pass through both cell-level and row-level validation, and
' both need a row with Server=SHARED and App=CFG in FarmPoint.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Xml
Imports System.Xml.Serialization
Imports ICTool.CfgLogic
Imports ICTool.CfgLogic.CnfgValueCache
Imports ICTool.ConfigUI.FeatureSupport
Imports Bradenex.DashboardRemoteInterface
Imports Bradenex.SWSClient
Imports Bradenex.SWSRestClient
Imports UtilityToolkit
Imports Bradenex.ApplyPackageSupport.ApplyPackageWkSpace
Imports System.IO.Compression
Imports System.Web.Services.Description

Partial Public Class frmMain
    Inherits Form
    Implements IMainCFGForm

    ''' <summary>
    ''' Opens SiteConfig.xml in Notepad, first making a machine-specific custom copy when the
    ''' resource in use is not custom. The copy source is the site's _config file when it exists,
    ''' otherwise the installed default. File.Copy is called without overwrite, so an existing
    ''' target file raises an exception, which is reported in the message box, and Notepad is not
    ''' opened.
    ''' </summary>
    Private Sub mnuSiteConfigXML_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSiteConfigXML.Click
        ' ResolveGlobalSiteResources runs first in each of the three editors, before any resource
        ' path is looked up.
        ResolveGlobalSiteResources(ConfigControl.FarmPoint)
        Dim strSitePath As String = GetAppRoot() + "_config\SiteConfig.xml"
        Dim strCDPath As String = GetInstallCDResource("SiteConfig.xml")
        Dim blnCustom As Boolean = IsResourceCustom(strCDPath)

        LogMsg("Edit SiteConfig.xml - assumed site file location: " + strSitePath)
        LogMsg($"Edit SiteConfig.xml - {IIf(blnCustom, "custom", "default")} resource file: {strCDPath}")
        Try
            If Not blnCustom Then
                ' The custom copy goes into a subfolder named after this machine, and its file
                ' name carries a prefix from ATCConfigFileHostName("^").
                strCDPath = $"{GetInstallCDResourcePath()}{Environment.MachineName}\{ATCConfigFileHostName("^")}-SiteConfig.xml"
                If File.Exists(strSitePath) Then
                    MsgBox($"FYI: Copying from site at {strSitePath} to {strCDPath}")
                Else
                    ' There is no site file yet, so the installed default resource becomes the
                    ' copy source instead.
                    strSitePath = GetInstallCDResource("SiteConfig.xml")
                    MsgBox($"FYI: Creating custom copy of default SiteConfig.xml into {strCDPath}")
                End If
                ' Creates the machine folder when it is missing, since File.Copy cannot create
                ' folders.
                UtilityToolkit.IO.CheckAndCreateFolderTree(Path.GetDirectoryName(strCDPath))
                File.Copy(strSitePath, strCDPath)
            End If
            ' Reached with either the existing custom file or the fresh copy.
            Process.Start("notepad.exe", strCDPath)
        Catch ex As Exception
            MsgBox($"Encountered error ({ex.Message}) while trying to verify site config file ({ strSitePath })")
        End Try
    End Sub

    ''' <summary>
    ''' Same edit flow for Site_Wrapup.sql, except the custom copy always starts from the installed
    ''' resource, with no site-side source, and keeps its plain file name without a host prefix.
    ''' </summary>
    Private Sub mnuSiteWrapupSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditSiteWrapup.Click
        ResolveGlobalSiteResources(ConfigControl.FarmPoint)
        Dim strCDPath As String = GetInstallCDResource("Site_Wrapup.sql")
        Dim blnCustom As Boolean = IsResourceCustom(strCDPath)

        LogMsg($"Edit Site_Wrapup.sql - {IIf(blnCustom, "custom", "default")} resource file: {strCDPath}")
        Try
            ' Keeps the installed path as the copy source, because strCDPath is redirected to the
            ' machine folder next.
            Dim strInstallPath As String = strCDPath
            If Not blnCustom Then
                strCDPath = $"{GetInstallCDResourcePath()}{Environment.MachineName}\Site_Wrapup.sql"
                UtilityToolkit.IO.CheckAndCreateFolderTree(Path.GetDirectoryName(strCDPath))
                File.Copy(strInstallPath, strCDPath)
            End If
            Process.Start("notepad.exe", strCDPath)
        Catch ex As Exception
            MsgBox("Encountered error (" + ex.Message + ") while trying to verify site wrapup file (" + strCDPath + ")")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as SiteConfig.xml, applied to the spell-check dictionary.txt: the site _config
    ''' copy is used first, the installed default otherwise, and Notepad opens the machine-specific
    ''' custom file.
    ''' </summary>
    Private Sub mnuEditSiteDictionary_Click(sender As Object, e As EventArgs) Handles mnuEditSpellCheckDict.Click
        ResolveGlobalSiteResources(ConfigControl.FarmPoint)
        Dim strSitePath As String = GetAppRoot() + "_config\dictionary.txt"
        Dim strCDPath As String = GetInstallCDResource("dictionary.txt")
        Dim blnCustom As Boolean = IsResourceCustom(strCDPath)

        LogMsg("Edit dictionary.txt - assumed site file location: " + strSitePath)
        LogMsg($"Edit dictionary.txt - {IIf(blnCustom, "custom", "default")} resource file: {strCDPath}")
        Try
            If Not (blnCustom) Then
                strCDPath = $"{GetInstallCDResourcePath()}{Environment.MachineName}\{ATCConfigFileHostName("^")}-dictionary.txt"
                If File.Exists(strSitePath) Then
                    MsgBox($"FYI: Copying from site at {strSitePath} to {strCDPath}")
                Else
                    strSitePath = GetInstallCDResource("dictionary.txt")
                    MsgBox($"FYI: Creating custom copy of default dictionary.txt into {strCDPath}")
                End If
                UtilityToolkit.IO.CheckAndCreateFolderTree(Path.GetDirectoryName(strCDPath))
                File.Copy(strSitePath, strCDPath)
            End If
            Process.Start("notepad.exe", strCDPath)
        Catch ex As Exception
            MsgBox("Encountered error (" + ex.Message + ") while trying to verify site dictionary.txt file (" + strSitePath + ")")
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes both sample-date labels whenever the branding tab is entered, by calling the
    ''' shared format handler once per date control.
    ''' </summary>
    Private Sub InitSampleDates(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpBranding.Enter
        ctiProjectStartDate_TextChanged(ctiProjectStartDate, Nothing)
        ctiProjectStartDate_TextChanged(ctiProjectFinishDate, Nothing)
    End Sub

    ''' <summary>
    ''' Treats the control's Value as a .NET date format string and previews it against the current
    ''' time. A blank value shows "(disabled)", and an invalid format shows the exception message
    ''' instead of a date. For example, "yyyy-MM-dd" shows today's date in that form.
    ''' </summary>
    Private Sub ctiProjectStartDate_TextChanged(sender As Object, e As System.EventArgs) Handles ctiProjectStartDate.TextChanged, ctiProjectFinishDate.TextChanged
        Dim strFormat As String = CType(sender, CfgTextItem).Value
        Dim strResult As String
        Try
            If strFormat.Trim.Length = 0 Then
                strResult = "(disabled)"
            Else
                strResult = Now.ToString(strFormat)
            End If
        Catch ex As Exception
            strResult = ex.Message
        End Try
        ' The sender decides which of the two labels receives the preview.
        If sender Is ctiProjectStartDate Then
            lblSampleStartDate.Text = strResult
        Else
            lblSampleFinishDate.Text = strResult
        End If
    End Sub

    ''' <summary>
    ''' Presets the SMTP cover option and fax prefix for each known gateway type. "None" leaves the
    ''' prefix as it is, and any other text changes nothing.
    ''' </summary>
    Private Sub cboFaxServerType_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFaxServerType.SelectedIndexChanged
        ' Skips presets while the form is still loading, so loaded values are not overwritten.
        If Not FormReady Then Exit Sub
        If cboFaxServerType.Text = "Castelle SMTP Gateway" Then
            chkSmtpCover.Checked = True
            ctiFaxPrefix.Value = "1"

        ElseIf cboFaxServerType.Text = "Generic SMTP Gateway" Then
            chkSmtpCover.Checked = False
            ctiFaxPrefix.Value = "1"

        ElseIf cboFaxServerType.Text = "None" Then
            chkSmtpCover.Checked = False

        ElseIf cboFaxServerType.Text = "Windows Fax Server" Then
            chkSmtpCover.Checked = False
            ctiFaxPrefix.Value = "+1"

        End If
    End Sub

    ''' <summary>
    ''' Converts an hours spinner to whole minutes. A whole-hour value gets a random offset of 0 to
    ''' 6 minutes, so 2 becomes 120 to 126; a fractional value such as 2.5 gets no offset and
    ''' becomes 150.
    ''' </summary>
    Private Sub ATCStart_ValueChanged(source As NumericUpDown, target As TextBox)
        Dim iRnd As Integer = 0
        ' Convert.ToInt32 rounds, so this equality holds only when the spinner value has no
        ' fractional part.
        If source.Value = Convert.ToInt32(source.Value) Then
            ' Rnd returns a value in [0, 1); assigning the product to an Integer rounds it, giving
            ' 0 through 6.
            iRnd = Rnd() * 6
        End If
        target.Text = Convert.ToInt32(60 * source.Value + iRnd)
    End Sub
    ''' <summary>
    ''' Stop times convert hours to minutes with no random offset, e.g. 17.5 becomes 1050.
    ''' </summary>
    Private Sub ATCStop_ValueChanged(source As NumericUpDown, target As TextBox)
        target.Text = Convert.ToInt32(60 * source.Value)
    End Sub

    ''' <summary>
    ''' Routes each start spinner to its paired minute text box; any other sender throws, because
    ''' only these three are wired.
    ''' </summary>
    Private Sub WStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles spnPopStart.ValueChanged, spnATCWorkStartAt.ValueChanged, spnWeatherStartAt.ValueChanged
        Dim txtTarget As TextBox
        ' assign the appropriate target text box
        If sender Is Me.spnWeatherStartAt Then
            txtTarget = Me.txtWeatherStartAt
        ElseIf (sender Is spnATCWorkStartAt) Then
            txtTarget = txtATCWorkStartAt
        ElseIf (sender Is spnPopStart) Then
            txtTarget = txtPopStartAt
        Else
            Throw New ApplicationException("Unsupported spinner")
        End If

        ' sender is passed as an Object where a NumericUpDown is expected, relying on late
        ' conversion.
        ATCStart_ValueChanged(sender, txtTarget)
    End Sub

    ''' <summary>
    ''' Same routing for stop spinners, mapped to their stop-minute boxes.
    ''' </summary>
    Private Sub WStop_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles spnPopStopAtHour.ValueChanged, spnATCWorkStopAt.ValueChanged, spnWeatherStopAt.ValueChanged
        Dim txtTarget As TextBox
        ' assign the appropriate target text box for the source spinner
        If sender Is Me.spnWeatherStopAt Then
            txtTarget = Me.txtWeatherStopAt
        ElseIf (sender Is spnATCWorkStopAt) Then
            txtTarget = txtATCWorkStopAt
        ElseIf (sender Is spnPopStopAtHour) Then
            txtTarget = txtPopStopAt
        Else
            Throw New ApplicationException("Unsupported spinner")
        End If

        ATCStop_ValueChanged(sender, txtTarget)
    End Sub

    Private Sub wEvery_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles spnWeatherEvery.ValueChanged
        ' The interval in hours becomes minutes, e.g. 0.25 becomes 15.
        Me.txtWeatherEvery.Text = Convert.ToInt32(60 * Me.spnWeatherEvery.Value)
    End Sub

    ''' <summary>
    ''' Converts a minute count in a text box back into hours for its spinner. Minutes more than 5
    ''' past the hour keep two decimals (90 gives 1.5); otherwise the value is rounded to a whole
    ''' hour (125 gives 2), which absorbs offsets of 0 to 5 minutes from ATCStart_ValueChanged. Only
    ''' the weather start spinner has its Increment changed: 0.02 on the fractional branch, 0.1 on
    ''' the whole-hour branch.
    ''' </summary>
    Private Sub WeatherMinIntoSpinner(value As String, targetSpinner As NumericUpDown)
        ' Non-numeric text leaves the spinner unchanged, so partial typing is ignored.
        If Not IsNumeric(value) Then
            Exit Sub
        End If
        Dim result As Double
        ' CInt rounds any fractional minute text to the nearest whole minute.
        Dim minuteValue As Integer = CInt(value)
        If (minuteValue Mod 60 > 5) Then
            result = Math.Round(minuteValue / 60, 2)
            If (targetSpinner Is Me.spnWeatherStartAt) Then
                targetSpinner.Increment = New Decimal(2, 0, 0, False, CByte(2))
            End If
        Else
            result = Math.Round(minuteValue / 60)
            If (targetSpinner Is Me.spnWeatherStartAt) Then
                targetSpinner.Increment = New Decimal(1, 0, 0, False, CByte(1))
            End If
        End If
        ' Out-of-range hours are ignored rather than clamped, because setting Value outside
        ' Minimum..Maximum would throw.
        If result < targetSpinner.Minimum OrElse result > targetSpinner.Maximum Then Exit Sub
        ' A spinner with no decimal places gets a rounded Integer, so 1.5 hours shows as 2.
        If targetSpinner.DecimalPlaces = 0 Then
            targetSpinner.Value = CInt(result)
        Else
            targetSpinner.Value = New Decimal(result)
        End If

    End Sub

    ''' <summary>
    ''' Each weather minute box feeds back into its own spinner. Setting a NumericUpDown to its
    ''' current value raises no ValueChanged, which lets the round trip settle.
    ''' </summary>
    Private Sub txtWeatherStartAt_TextChanged(sender As Object, e As EventArgs) Handles txtWeatherStartAt.TextChanged
        WeatherMinIntoSpinner(txtWeatherStartAt.Text, Me.spnWeatherStartAt)
    End Sub

    Private Sub txtWeatherStopAt_TextChanged(sender As Object, e As EventArgs) Handles txtWeatherStopAt.TextChanged
        WeatherMinIntoSpinner(txtWeatherStopAt.Text, Me.spnWeatherStopAt)
    End Sub

    Private Sub txtWeatherEvery_TextChanged(sender As Object, e As EventArgs) Handles txtWeatherEvery.TextChanged
        WeatherMinIntoSpinner(txtWeatherEvery.Text, Me.spnWeatherEvery)
    End Sub

    ''' <summary>
    ''' Keeps the caption's URL scheme in step with the SSL check box: https when checked, http
    ''' otherwise.
    ''' </summary>
    Private Sub chkATC2SiteViaSSL_CheckedChanged(sender As Object, e As EventArgs) Handles chkATC2SiteViaSSL.CheckedChanged
        Me.ctiATC2SiteHostPath.Caption = $"Local URL is http{IIf(Me.chkATC2SiteViaSSL.Checked, "s", String.Empty)}://"
    End Sub

    Private Sub RequiresSSLCheckChanged(sender As Object, e As EventArgs) Handles chkJVueRequiresSSL.CheckedChanged
        Dim chk As CheckBox = CType(sender, CheckBox)
        ctijVueHost.Caption = $"http{IIf(chk.Checked, "s", String.Empty)}://"
    End Sub

    ''' <summary>
    ''' Disabling ATC disables its tab control and deletes this host's TaskConfig@ file from the ATC
    ''' configuration folder. A failed delete is reported, but the box stays checked.
    ''' </summary>
    Private Sub ATCDisableEnable(sender As Object, e As EventArgs) Handles chkDisableATC.CheckedChanged
        tcATC.Enabled = Not chkDisableATC.Checked
        If Not tcATC.Enabled Then
            Dim ATCFolder As String = GetCfgItemValue(CStr(ctiATCConfigPath.Tag))
            ' ATCFolder is joined with no separator, so the configured folder must end with a
            ' backslash.
            Dim ATCconfigFileSpec As String = ATCFolder & "TaskConfig@" & ATCConfigFileHostName("^") & ".xml"
            If File.Exists(ATCconfigFileSpec) Then
                Dim ckfile As New FileInfo(ATCconfigFileSpec)
                Try
                    File.Delete(ATCconfigFileSpec)
                Catch ex As Exception
                    MsgBox("Failed to remove site from ATC - " + ATCconfigFileSpec, vbOKOnly, "Failed")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the template tool modally; this form waits until it closes.
    ''' </summary>
    Private Sub OpenTemplateTool(sender As Object, e As EventArgs) Handles mnuTemplateTool.Click
        Dim tmpl As New frmTemplateTool()
        tmpl.ShowDialog()

    End Sub

    ''' <summary>
    ''' Checks the notice address when the field is left and sets StateMsg instead of blocking; an
    ''' empty value just clears any message.
    ''' </summary>
    Private Sub DispositionNoticesTo_Leave(sender As Object, e As EventArgs) Handles ctiDispositionNoticesTo.Leave
        If Not FormReady Then Exit Sub
        With ctiDispositionNoticesTo
            .StateMsg = String.Empty
            If ctiDispositionNoticesTo.Value.Trim.Length > 0 Then
                ' Requires an "@" that is present and not the first character.
                If ctiDispositionNoticesTo.Value.IndexOf("@") <= 0 Then
                    .StateMsg = "Email address in form who@where.com, etc"
                ElseIf (.Value.Trim.Length < (.Value.IndexOf("@") + 5)) OrElse (.Value.LastIndexOf(".") <= (.Value.IndexOf("@") + 1)) Then
                    .StateMsg = "@ must be followed by domain"
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds the deployment signing certificate by running a generated copy of the installed
    ''' mkcert.bat template. It then moves the resulting NewCert.PFX to the site's certificate
    ''' location.
    ''' </summary>
    Private Sub cmdMakePFXCert_Click(sender As Object, e As EventArgs) Handles cmdMakePFXCert.Click
        Dim strBatch As String
        Dim strSiteName As String = $"{ GetCfgItemValue("DeploymentName") }"

        ' Refuses to run until the deployment name has at least three characters and differs,
        ' ignoring case, from the default "Project Management".
        If strSiteName.Length < 3 OrElse String.Compare(strSiteName, "Project Management", True) = 0 Then
            MsgBox("You must first change the deployment branding")
            Exit Sub
        End If
        Dim strPath As String = GetInstallCDResourcePath()
        Dim strScript As String = GetInstallCDResource("mkcert.bat")
        Dim strCertFileSpec As String = CertFileSpec(ConfigControl.FarmPoint)
        If File.Exists(strCertFileSpec) Then
            ' Asks before replacing an existing certificate; "/n" is turned into a line break for
            ' the message.
            If (MsgBox(("Site Certificate File already exists./nReplace " + strCertFileSpec + "?").Replace("/n", vbNewLine), vbOKCancel, "Replace Certificate") = MsgBoxResult.Cancel) Then
                Exit Sub
            End If
        End If
        UtilityToolkit.IO.CheckAndCreateFolderTree(Path.GetDirectoryName(strCertFileSpec))
        ' The batch runs in the resource folder, and the relative NewCert.PFX checks below resolve
        ' against this current directory.
        Environment.CurrentDirectory = strPath
        strBatch = UtilityToolkit.Strings.FileToStr(strScript)
        ' Fills configuration values into the template, then points its $$SITEPFX$$ token at the
        ' fixed output name NewCert.PFX.
        strBatch = ConfigSupport.SubstituteCfgVals(strBatch)
        strBatch = strBatch.Replace("$$SITEPFX$$", "NewCert.PFX")
        ' The generated script is written next to the template as mkcertnow.bat, leaving the
        ' template itself untouched.
        strScript = strScript.Replace(".bat", "now.bat")
        ' This is the last chance to cancel; nothing has been written yet at this point.
        If (MsgBox("You are about to create a deployment certificate for signing this site's deployment manifest.\nThe application manifest is presigned by Veltrano using a fully trusted certificate authority.\n\nFor simplicity, we recommend you click NONE when asked for a private key password. ".Replace("\n", vbNewLine), vbOKCancel, "Certificate Confirmation") = MsgBoxResult.Cancel) Then
            Exit Sub
        End If
        UtilityToolkit.Strings.StrToFile(strBatch, strScript)
        ' Waits for the batch to finish before checking for its output.
        RunTaskAndWait(strScript, String.Empty, strPath)
        ' On success, the generated script is removed and any old certificate is deleted, so that
        ' File.Move, which does not overwrite, can succeed.
        If File.Exists("NewCert.PFX") Then
            File.Delete(strScript)
            If File.Exists(strCertFileSpec) Then File.Delete(strCertFileSpec)
            File.Move("newcert.pfx", strCertFileSpec)
        Else
            MsgBox("Certificate Creation failed")
        End If
    End Sub

    ''' <summary>
    ''' Discarding state data is only offered while taking the site offline is checked.
    ''' </summary>
    Private Sub chkTakeOffline_CheckedChanged(sender As Object, e As EventArgs) Handles chkTakeOffline.CheckedChanged
        chkDiscardAllStateData.Enabled = chkTakeOffline.Checked
    End Sub

    ''' <summary>
    ''' Keeps file-type list fields free of periods and spaces, e.g. ".pdf, .doc" becomes "pdf,doc".
    ''' OldLength and FileTypeFormatFixupCount are form fields shared by both wired fields.
    ''' </summary>
    Private Sub OnTextChangedFormatFileTypeList(sender As Object, e As EventArgs) Handles ctiMailAttach.TextChanged, ctiDisabledForGZ.TextChanged
        If Not FormReady Then Exit Sub
        ' Only CfgTextItem senders are supported, because the fix-up writes through
        ' CfgTextItem.Text.
        If Not TypeOf (sender) Is CfgTextItem Then
            Throw New ArgumentException("Event handler only supports CFGTextItems")
        End If
        Dim ctiItem As CfgTextItem = CType(sender, CfgTextItem)
        ' OldLength is captured only when it is zero. If the assignment below raises TextChanged
        ' again, the nested call still compares against the length from before stripping.
        If OldLength = 0 Then OldLength = ctiItem.Text.Length
        ctiItem.Text = ctiItem.Text.Replace(".", String.Empty).Replace(" ", String.Empty)
        ' A shorter result counts as one fix-up. Above five, the user gets a notice and the count
        ' restarts at 1, so the next notice comes after five more fix-ups.
        If ctiItem.Text.Length < OldLength Then
            FileTypeFormatFixupCount += 1
            If FileTypeFormatFixupCount > 5 Then
                MsgBox("FYI: This field does not allow spaces or periods")
                FileTypeFormatFixupCount = 1
            End If
        End If
        ' Reset so the next edit captures a fresh length.
        OldLength = 0
    End Sub

    ''' <summary>
    ''' Turns a null written into a non-nullable column into an empty string and accepts the edit.
    ''' Any other data error is shown on the row, and the edit is cancelled.
    ''' </summary>
    Private Sub grdSites_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdSites.DataError
        If e.Exception IsNot Nothing Then
            If TypeOf e.Exception Is NoNullAllowedException Then
                Dim erow As ConfigControl.FarmPointRow = CType(grdSites.CurrentRow.DataBoundItem.row, ConfigControl.FarmPointRow)
                If (erow IsNot Nothing AndAlso grdSites.CurrentCell IsNot Nothing) Then
                    ' Writes the empty string through the bound FarmPointRow by the column's
                    ' DataPropertyName, then clears the cell itself for string columns so the grid
                    ' shows the same value.
                    erow.Item(grdSites.Columns(e.ColumnIndex).DataPropertyName) = String.Empty
                    With grdSites.Columns(e.ColumnIndex)
                        If .ValueType Is GetType(System.String) Then
                            grdSites.CurrentCell.Value = String.Empty
                        End If
                    End With
                    Exit Sub
                End If
            End If
            ' Marks the row with the column header and the exception message, then cancels the
            ' change.
            grdSites.Rows(e.RowIndex).ErrorText = String.Format("Data error in column {1} - {2} ", e.RowIndex, grdSites.Columns(e.ColumnIndex).HeaderText, e.Exception.Message)
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Fills defaults for a row the user just started in the grid, copying shared paths and
    ''' settings from the table's last row.
    ''' </summary>
    Private Sub grdSites_UserRowAdd(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grdSites.UserAddedRow
        If Not FormReady Then Exit Sub
        ' A missing SHARED/CFG row only triggers a warning here; the new row is still filled.
        Dim cfgShared As ConfigControl.FarmPointRow = ConfigControl.FarmPoint.FindByServerNameAppName("SHARED", "CFG")
        Dim newRow As ConfigControl.FarmPointRow
        ' The grid's new row is not yet in the table, so the table's last row is the last member;
        ' the new row takes its defaults from it.
        Dim lastRow As ConfigControl.FarmPointRow = ConfigControl.FarmPoint(ConfigControl.FarmPoint.Count - 1)

        If cfgShared Is Nothing Then
            MsgBox("Warning: Shared Site configuration entry could not be found.  Add a row with Server=SHARED, APP=CFG")
        End If

        ' The grid's current row is the new row; its bound DataRowView's row is cast to the typed
        ' FarmPointRow.
        newRow = CType(grdSites.CurrentRow.DataBoundItem.row, ConfigControl.FarmPointRow)
        With newRow
            .NodeState = "A"   ' add
            .NodeType = "FM"   ' field member
            ' these columns become the proper default for the new row:
            .ServerGroup = lastRow.ServerGroup

            ' ServerID is a string. A numeric last ID is stepped by 10 ("20" gives "30"); anything
            ' else falls back to "99".
            .ServerID = If(IsNumeric(lastRow.ServerID), CStr(CType(lastRow.ServerID, Integer) + 10), "99")
            ' The server name starts blank, so row validation reports "Server name is required"
            ' until the user fills one in.
            .ServerName = ""
            .AppName = lastRow.AppName
            .ClientHttp = ""
            .ClientUsesSSL = lastRow.ClientUsesSSL
            .AppRoot = lastRow.AppRoot
            .AppLogPath = lastRow.AppLogPath
            .CachePDSSec = -1 ' Deployment provides initial default value based on concurrent sessions
            .CacheVSSec = -1 ' Deployment provides initial default value based on concurrent sessions
            .PDSPath = lastRow.PDSPath
            .SessionStateServer = lastRow.SessionStateServer
            .Note = "" ' NOT copied over, always start with blank note.
        End With
    End Sub

    ''' <summary>
    ''' A row that passed validation has its error marker cleared.
    ''' </summary>
    Private Sub grdSites_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSites.RowValidated
        grdSites.Rows(e.RowIndex).ErrorText = String.Empty
    End Sub

    ''' <summary>
    ''' Runs row-level checks when focus leaves a changed row. Each failing check overwrites
    ''' ErrorText, so only the last failure is shown, and the Finally block decides whether the row
    ''' is kept.
    ''' </summary>
    Private Sub grdSites_RowValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdSites.RowValidating
        ' default: allow validation code to run.
        If Not FormReady Then Exit Sub
        If Not Me.grdSites.Visible Then Exit Sub  ' skip validation when we hide the grid between tab pages.

        Dim lastRow As ConfigControl.FarmPointRow = ConfigControl.FarmPoint(1)
        Dim editRow As ConfigControl.FarmPointRow
        If grdSites.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If grdSites.CurrentRow.DataBoundItem Is Nothing Then
            Exit Sub
        End If

        editRow = CType(grdSites.CurrentRow.DataBoundItem.row, ConfigControl.FarmPointRow)
        ' Unedited rows skip all file-system and name-resolution checks.
        If editRow.RowState = DataRowState.Unchanged Then
            Exit Sub
        End If
        Dim cfgShared As ConfigControl.FarmPointRow = ConfigControl.FarmPoint.FindByServerNameAppName("SHARED", "CFG")

        ' Without the SHARED/CFG row no path can be derived, so validation stops here and the row
        ' is accepted.
        If cfgShared Is Nothing Then
            MsgBox("Warning: Shared Site configuration entry could not be found.  Add a row with Server=SHARED, APP=CFG")
            Exit Sub
        End If

        Dim strNewSiteName As String
        Dim strNewWebApp As String
        ' The SHARED row itself skips the web app and Web.config checks.
        Dim bSharedProtection As Boolean = (editRow Is cfgShared)  ' prevents shared CFG row selection in Web App box
        Try
            With editRow
                strNewSiteName = .ServerName ' key field during column changes of new row
                grdSites.CurrentRow.ErrorText = String.Empty
                If .ServerName.Trim.Length = 0 Then
                    grdSites.CurrentRow.ErrorText = "Server name is required"
                Else
                    ' Rows whose NodeState starts with "x" skip host name resolution.
                    If Not .NodeState.StartsWith("x", StringComparison.CurrentCultureIgnoreCase) AndAlso
                            ResolveHostIP(.ServerName).Length = 0 Then
                        grdSites.CurrentRow.ErrorText = "Server name did not resolve"
                    End If
                End If
                If .AppRoot.Length = 0 Then
                    grdSites.CurrentRow.ErrorText = "App Root required"
                End If
                If Not bSharedProtection Then
                    strNewWebApp = .AppName
                    ' The web app check only requires the iisSiteName setting to be non-empty.
                    ' When it is empty, Exit Try skips the remaining checks but still runs
                    ' Finally.
                    Dim websiteName As String = GetCfgItemValue("iisSiteName")
                    If websiteName = "" AndAlso Not bSharedProtection Then
                        grdSites.CurrentRow.ErrorText = "Web App not found on server"
                        Exit Try
                    End If
                    ' EnhanceMemberValue derives the folder to check from this row's AppRoot, the
                    ' SHARED row's AppRoot and the server name.
                    strNewWebApp = EnhanceMemberValue(.AppRoot, cfgShared.AppRoot, strNewSiteName, CFGValueEnhancements.RedirectPath)
                    Dim strWebConfig As String = Path.Combine(strNewWebApp, "Web.config")
                    If Not File.Exists(strWebConfig) AndAlso Not bSharedProtection Then
                        ' Offers to create a placeholder Web.config, with No as the default.
                        ' Declining, or failing to write the file, marks the row and requests a
                        ' cancel.
                        If (MsgBox($"Web.config not found at {strNewWebApp}.{vbNewLine}{vbNewLine}Create it?",
                               MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, "Correct Location for WEB.CONFIG") = MsgBoxResult.Yes) Then
                            Try
                                UtilityToolkit.Strings.StrToFile("this is a placeholder!", strWebConfig)
                            Catch ex As Exception
                                grdSites.CurrentRow.ErrorText = "Web.Config cannot be created in " + strNewWebApp
                                e.Cancel = True
                            End Try
                        Else
                            grdSites.CurrentRow.ErrorText = "Web.Config not found at " + strNewWebApp
                            e.Cancel = True
                        End If
                    End If
                End If
                If .AppLogPath.Length > 0 Then
                    ' The log path is derived with RedirectPathAddExt; its folder must exist, and
                    ' the file name must end in ".log".
                    Dim redirected As String = EnhanceMemberValue(.AppLogPath, cfgShared.AppLogPath, strNewSiteName, CFGValueEnhancements.RedirectPathAddExt)
                    If Directory.Exists(Path.GetDirectoryName(redirected)) Then
                        If Not redirected.EndsWith(".log", StringComparison.CurrentCultureIgnoreCase) Then
                            grdSites.CurrentRow.ErrorText = "Log file must have a "".log"" extension"
                        End If
                    Else
                        grdSites.CurrentRow.ErrorText = "Log Path does not exist!"
                    End If
                End If
                If .PDSPath.Length > 0 Then
                    ' The derived PDS path must be an existing folder written with a trailing
                    ' backslash.
                    Dim redirected As String = EnhanceMemberValue(.PDSPath, cfgShared.PDSPath, strNewSiteName, CFGValueEnhancements.RedirectPathTrim)
                    If Directory.Exists(redirected) Then
                        If Not redirected.EndsWith("\", StringComparison.CurrentCultureIgnoreCase) Then
                            grdSites.CurrentRow.ErrorText = "PDS path must end with a backslash"
                        End If
                    Else
                        grdSites.CurrentRow.ErrorText = "PDS path does not exist!"
                    End If
                End If
            End With
            If bSharedProtection Then
                SetWindowTitle()
            End If
        Catch ex As Exception
            ' An unexpected exception only goes to the status bar; any ErrorText set before it
            ' still cancels the row in Finally.
            StatusMsg("Error during row validation: " + ex.Message)
        Finally

            ' Runs after every path, including Exit Try and exceptions. The row's ErrorText alone
            ' decides e.Cancel, replacing any Cancel set above.
            Dim bErr As Boolean = grdSites.CurrentRow.ErrorText.Length > 0
            If bErr Then
                lblLastGridError.Text = Now.ToLongTimeString & ": " & grdSites.CurrentRow.ErrorText
                ' The ignore box is a one-shot override: it lets this single failing row through,
                ' then unchecks itself.
                If chkMemberGridErrorIgnore.Checked Then
                    chkMemberGridErrorIgnore.Checked = False
                    bErr = False
                    grdSites.CurrentRow.ErrorText = String.Empty
                End If
            Else
                lblLastGridError.Text = Now.ToLongTimeString & ": configuration passes input validation"
            End If
            e.Cancel = bErr
        End Try
    End Sub

    ''' <summary>
    ''' Runs cell-level checks before an edited value is committed, using e.FormattedValue because
    ''' the bound row still holds the old value. Only the third branch can set e.Cancel; the other
    ''' two only mark the cell.
    ''' </summary>
    Private Sub grdSites_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles grdSites.CellValidating
        ' default: allow validation code to run.
        If Not FormReady Then Exit Sub
        If Not Me.grdSites.Visible Then Exit Sub  ' skip validation when we hide the grid between tab pages.

        Dim lastRow As ConfigControl.FarmPointRow = ConfigControl.FarmPoint(1)
        Dim editRow As ConfigControl.FarmPointRow
        If grdSites.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If grdSites.CurrentRow.DataBoundItem Is Nothing Then
            Exit Sub
        End If

        editRow = CType(grdSites.CurrentRow.DataBoundItem.row, ConfigControl.FarmPointRow)
        Dim strNewSiteName As String
        Dim strNewWebApp As String
        Dim cfgShared As ConfigControl.FarmPointRow = ConfigControl.FarmPoint.FindByServerNameAppName("SHARED", "CFG")
        If cfgShared Is Nothing Then
            MsgBox("Warning: Shared Site configuration entry could not be found.  Add a row with Server=SHARED, APP=CFG")
            Exit Sub
        End If
        Dim bSharedProtection As Boolean = (editRow Is cfgShared)  ' prevents shared CFG row selection in Web App box
        ' The cell's ErrorText is cleared before each check, so a corrected value loses its old
        ' marker.
        grdSites.CurrentCell.ErrorText = String.Empty
        Try
            With editRow
                strNewSiteName = .ServerName ' key field during column changes of new row
                ' Column names are compared ignoring case.
                If String.Compare(grdSites.Columns(e.ColumnIndex).DataPropertyName, "AppName", True) = 0 Then
                    If Not bSharedProtection Then
                        strNewWebApp = CStr(e.FormattedValue)
                        Dim strVersion As String = "unknown"
                        ' GetWebAppInfo is asked about the entered app name on this row's server,
                        ' and the version text left in strVersion picks the cell colour.
                        GetWebAppInfo(strNewSiteName, strNewWebApp, False, "", strVersion)
                        ' The cell turns red when "pp" appears after the first character and green
                        ' when the text starts with "s". It turns rosy brown otherwise, including
                        ' for empty text.
                        If strVersion.IndexOf("pp") > 0 Then
                            grdSites.CurrentCell.Style.ForeColor = System.Drawing.Color.Red
                        Else
                            If strVersion.Length = 0 OrElse Not strVersion.StartsWith("s", StringComparison.CurrentCultureIgnoreCase) Then
                                grdSites.CurrentCell.Style.ForeColor = System.Drawing.Color.RosyBrown
                            Else
                                grdSites.CurrentCell.Style.ForeColor = System.Drawing.Color.Green
                            End If

                        End If
                    End If
                ElseIf String.Compare(grdSites.Columns(e.ColumnIndex).DataPropertyName, "ServerName", True) = 0 Then
                    strNewSiteName = CStr(e.FormattedValue)
                    If strNewSiteName.Trim.Length = 0 Then
                        grdSites.CurrentCell.ErrorText = "Server name is required"
                    Else
                        ' The exact text "SHARED" skips name resolution and leaves the cell's
                        ' ErrorText cleared.
                        If strNewSiteName = "SHARED" Then
                            Exit Sub
                        End If
                        If Not .NodeState.StartsWith("x", StringComparison.CurrentCultureIgnoreCase) AndAlso
                                            ResolveHostIP(strNewSiteName).Length = 0 Then
                            grdSites.CurrentCell.ErrorText = "Server name did not resolve"
                        End If
                    End If
                ElseIf String.Compare(grdSites.Columns(e.ColumnIndex).DataPropertyName, "futuressss", True) = 0 Then

                    ' This branch repeats the row-level AppRoot, Web.config, log and PDS checks
                    ' from grdSites_RowValidating for a column bound to "futuressss". It writes to
                    ' the row's ErrorText rather than the cell's.
                    If .AppRoot.Length = 0 Then
                        grdSites.CurrentRow.ErrorText = "App Root required"
                    End If
                    If Not bSharedProtection Then
                        strNewWebApp = .AppName
                        Dim websiteName As String = GetCfgItemValue("iisSiteName")
                        If websiteName = "" AndAlso Not bSharedProtection Then
                            grdSites.CurrentRow.ErrorText = "Web App not found on server"
                            ' Leaving here also skips the log and PDS checks for this cell.
                            Exit Sub
                        End If
                        strNewWebApp = EnhanceMemberValue(.AppRoot, cfgShared.AppRoot, strNewSiteName, CFGValueEnhancements.RedirectPath)
                        Dim strWebConfig As String = Path.Combine(strNewWebApp, "Web.config")
                        If Not File.Exists(strWebConfig) AndAlso Not bSharedProtection Then
                            If (MsgBox($"Web.config not found at {strNewWebApp}.{vbNewLine}{vbNewLine}Create it?",
                                   MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, "Correct Location for WEB.CONFIG") = MsgBoxResult.Yes) Then
                                Try
                                    UtilityToolkit.Strings.StrToFile("this is a placeholder!", strWebConfig)
                                Catch ex As Exception
                                    grdSites.CurrentRow.ErrorText = "Web.Config cannot be created in " + strNewWebApp
                                    e.Cancel = True
                                End Try
                            Else
                                grdSites.CurrentRow.ErrorText = "Web.Config not found at " + strNewWebApp
                                e.Cancel = True
                            End If
                        End If
                    End If
                    If .AppLogPath.Length > 0 Then
                        Dim redirected As String = EnhanceMemberValue(.AppLogPath, cfgShared.AppLogPath, strNewSiteName, CFGValueEnhancements.RedirectPathAddExt)
                        If Directory.Exists(Path.GetDirectoryName(redirected)) Then
                            If Not redirected.EndsWith(".log", StringComparison.CurrentCultureIgnoreCase) Then
                                grdSites.CurrentRow.ErrorText = "Log file must have a "".log"" extension"
                            End If
                        Else
                            grdSites.CurrentRow.ErrorText = "Log Path does not exist!"
                        End If
                    End If
                    If .PDSPath.Length > 0 Then
                        Dim redirected As String = EnhanceMemberValue(.PDSPath, cfgShared.PDSPath, strNewSiteName, CFGValueEnhancements.RedirectPathTrim)
                        If Directory.Exists(redirected) Then
                            If Not redirected.EndsWith("\", StringComparison.CurrentCultureIgnoreCase) Then
                                grdSites.CurrentRow.ErrorText = "PDS path must end with a backslash"
                            End If
                        Else
                            grdSites.CurrentRow.ErrorText = "PDS path does not exist!"
                        End If
                    End If

                End If
            End With
        Catch ex As Exception
            ' Exceptions go to the status bar only and never cancel the cell edit.
            StatusMsg("Error during cell validation: " + ex.Message)
        Finally
        End Try
    End Sub

End Class
