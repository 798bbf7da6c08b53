' Applies database update packages through the shared oEngine, reads and writes registry and
' configuration values, finds install-media resources with per-machine overrides, deletes files
' and folder trees, and creates and seeds the application database. ApplySFPackage loads a package
' and connects. It narrows the engine's database list to the system and config databases, applies
' the package, then compares DSLDBVersion before and after and stores a hash of the package file.
' UpdateSQL creates the database from a script when it is absent, runs CfgSQL, then applies the
' PDM, optional XTS and external packages in a fixed order. Two shared flags carry state across
' ApplySFPackage calls: a caller sets the suppression flag before a call and reads the detection
' flag after it. Most failures are reported through the LogMsg, Status and Assert events rather
' than through return values.
Imports System.Data.SqlClient
Imports UtilityToolkit
Imports System.Text
Imports System.Xml
Imports System.IO
Imports Microsoft.Win32
Imports System.Web.Services.Protocols

Partial Public Class cfgLogic

#Region " Variables "

    ''' <summary>
    ''' When True, ApplySFPackage sets the engine's UID and PWD to the fixed login, with the
    ''' password from GetBradenexPWD; otherwise the engine's credentials are left as they are.
    ''' </summary>
    Public Shared UseSQLBradenexICToolLogin As Boolean
    ''' <summary>
    ''' Reset to False at the start of every ApplySFPackage call and set True only when Apply
    ''' succeeded but DSLDBVersion changed, so after a False return callers use it to tell a version
    ''' change from a real failure.
    ''' </summary>
    Public Shared DSLIntegrationVersionChangeDetected As Boolean
    ''' <summary>
    ''' One-shot flag: ApplySFPackage reads it, then clears it at once, so it must be set again
    ''' before each call that should report a version change by Status only, without an Assert.
    ''' </summary>
    Public Shared SuppressIntegrationVersionChangeAssertion As Boolean
#End Region 'Variables

    ''' <summary>
    ''' Returns True only when the package loads, the connection succeeds, at least one target
    ''' database survives filtering, Apply succeeds, DSLDBVersion is unchanged and the package hash
    ''' is saved.
    ''' </summary>
    Public Shared Function ApplySFPackage(ByVal fn As String, ByVal sysDbn As String, ByVal PublishCST As Boolean) As Boolean

        ApplySFPackage = False ' prove me innocent

        Dim lVersionChangeDetected As Boolean = False
        ' The suppression flag is captured here before the next lines clear both shared flags for
        ' this call.
        Dim lReportVersionChange As Boolean = Not SuppressIntegrationVersionChangeAssertion
        DSLIntegrationVersionChangeDetected = False
        SuppressIntegrationVersionChangeAssertion = False

        With oEngine
            ' Configure this engine to run non-interactively
            .DetailLevel = SolUpdateEngine.DetailLevels.EachChange ' to keep DML from inundating CoreChange logging -- don't think DDL is an issue to this degree
            .dsPackage = Nothing
            .dsSQLINfo = New DataSet
            .PublishCST = PublishCST
            .lErrorAbort = False ' fool proof
            .WarningsCount = 0
            .SchemaChangesApplied = 0


            ' Import the instructions for the target application
            ' Initialize target application values
            If Not .dsPackage Is Nothing Then
                .dsPackage.Clear()
            End If


            ' LoadPackage fills dsPackage from the file fn; on failure nothing is connected and
            ' False is returned.
            If .LoadPackage(.dsPackage, fn) Then
                .lUpdateSql = True
                .ServerName = GetCfgItemValue("SQLSERVER")
                .SysDbName = sysDbn
                .SIVPath = GetCfgItemValue("SOLBASEPATH")

                If UseSQLBradenexICToolLogin Then
                    .UID = "BradenexICTool"
                    .PWD = GetBradenexPWD(BradenexPwdType.ICTOOL, True)

                End If

                If .Connect() Then

                    Dim dbnCfg As String
                    Dim dbn As String
                    ' The loop below relies on the AppDbList table of dsSQLINfo being present
                    ' after this call.
                    .EnumAppDatabases(Nothing)
                    dbnCfg = GetCfgItemValue("SQLSOLDBN").Trim
                    sysDbn = sysDbn.Trim

                    'An update script will need to know that the change has
                    'been applied to the system Db, and added to the config Db,
                    'and filter any other datbases... these steps will be done
                    'outside of the update engine. Eliminate other databases
                    For Each dr As DataRow In .dsSQLINfo.Tables("AppDbList").Rows
                        dbn = CStr(dr("DatabaseName")).Trim
                        ' This is a case-insensitive prefix match over the length of each name:
                        ' with sysDbn "SLSys", "slsys" and "SLSysArchive" are kept and "SLApp" is
                        ' deleted. An empty sysDbn or dbnCfg compares zero characters and so keeps
                        ' every row.
                        If String.Compare(dbn, 0, sysDbn, 0, sysDbn.Length, True) <> 0 _
                        AndAlso String.Compare(dbn, 0, dbnCfg, 0, dbnCfg.Length, True) <> 0 Then
                            RaiseEvent LogMsg("Omitting " & dbn)
                            ' Delete only marks loaded rows as Deleted, so the For Each can
                            ' continue; AcceptChanges below removes them, and the count check then
                            ' sees only the kept databases.
                            dr.Delete()
                        End If
                    Next

                    .dsSQLINfo.Tables("AppDbList").AcceptChanges()

                    If .dsSQLINfo.Tables("AppDbList").Rows.Count = 0 Then
                        RaiseEvent Assert("Unable to resolve target database to apply package")
                        Return False
                    End If

                    ' The meter range is the package's table count plus two, e.g. 5 tables give 7;
                    ' it is set back to 2 once the apply path finishes.
                    RaiseEvent SetRangeMeter(.dsPackage.Tables.Count + 2)
                    ' Having already decided to move forward, apply our logic and log it.
                    Dim OldDSLIVersion As String = GetCfgKeyValFromDB(GetCfgItemValue("SQLDBN"), "DSLDBVersion")
                    ' DSLDBVersion in the SQLDBN config database is read just before Apply, so any
                    ' change made by the package itself can be detected afterwards.
                    ApplySFPackage = .Apply()
                    If ApplySFPackage Then
                        ' A changed integration version makes the call return False even though
                        ' the package was applied, and the package must be applied again.
                        If GetCfgKeyValFromDB(GetCfgItemValue("SQLDBN"), "DSLDBVersion") <> OldDSLIVersion Then
                            ApplySFPackage = False
                            DSLIntegrationVersionChangeDetected = True
                            RaiseEvent Status("Package successfully applied, but integration version has changed -- reapply package!")
                            If lReportVersionChange Then
                                RaiseEvent Assert("Package successfully applied, but integration version has changed: reapply package!")
                            End If
                        Else
                            ' The hash of the package file's bytes is saved in sysDbn under a key
                            ' chosen by the file name, so the method's result becomes the result
                            ' of that save.
                            Dim lkeyName As String = "LastPackageHash"
                            ' Any case of "XTSPack" in the path selects the XTS key, e.g.
                            ' "...\XTSPack_1.xml" is stored as LastXTSPackageHash.
                            If fn.IndexOf("XTSPack", StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                                lkeyName = "LastXTSPackageHash"
                            End If
                            ApplySFPackage = SaveCfgKeyValToDB(sysDbn, lkeyName, UtilityToolkit.IO.HashForBuffer(UtilityToolkit.IO.FileToByteArray(fn)))

                            RaiseEvent Status("Package successfully applied")

                        End If
                    End If
                Else
                    RaiseEvent Status("Unable to connect to apply package")
                    Return False
                End If
                RaiseEvent SetRangeMeter(2)
            Else
                RaiseEvent Status("Unable to load package")
                Return False
            End If
        End With

    End Function

    Public Shared Function GetRegValue(ByVal oreg As RegistryKey, ByVal vName As String, ByVal defaultValue As String) As String
        ' A missing value gives Nothing from GetValue, and CStr keeps it Nothing, so the default
        ' is returned; other stored types are converted to text.
        Dim oReply As String = CStr(oreg.GetValue(vName))
        If oReply Is Nothing Then oReply = defaultValue
        Return oReply
    End Function

    Public Shared Function GetRegValue(ByVal oreg As RegistryKey, ByVal vName As String, ByVal defaultValue As Boolean) As Boolean
        ' Stored values go through CBool, so a value that cannot convert throws to the caller
        ' instead of returning the default.
        Dim oReply As Object = oreg.GetValue(vName)
        If oReply Is Nothing Then
            Return defaultValue
        Else
            Return CBool(oReply)
        End If
    End Function

    Public Shared Function GetRegValue(ByVal oreg As RegistryKey, ByVal vName As String, ByVal defaultValue As Integer) As Integer
        ' Stored values go through CInt, so a value that cannot convert throws to the caller
        ' instead of returning the default.
        Dim oReply As Object = oreg.GetValue(vName)
        If oReply Is Nothing Then
            Return defaultValue
        Else
            Return CInt(oReply)
        End If
    End Function

    Public Shared Sub SetRegValue(ByVal oreg As RegistryKey, ByVal vName As String, ByVal valueToSet As String)
        SetRegValue_impl(oreg, vName, valueToSet)
    End Sub

    Public Shared Sub SetRegValue(ByVal oreg As RegistryKey, ByVal vName As String, ByVal valueToSet As Integer)
        SetRegValue_impl(oreg, vName, valueToSet)
    End Sub

    Private Shared Sub SetRegValue_impl(ByVal oreg As RegistryKey, ByVal vName As String, ByVal valueToSet As Object)
        ' Any failure from SetValue, such as a key opened read-only, is only logged, so callers of
        ' both SetRegValue overloads cannot tell that the write failed.
        Try
            oreg.SetValue(vName, valueToSet)
        Catch ex As Exception
            RaiseEvent LogMsg(ex.Message)
        End Try
    End Sub
    Public Shared Function GetCfgItemDateValue(ByVal itemName As String) As DateTime
        ' DateTime.MinValue is passed as the fallback for a missing or unreadable item.
        Return ConfigSupport.GetCfgItemValue(itemName, DateTime.MinValue)
    End Function
    Public Shared Function GetCfgItemValue(ByVal itemName As String) As String
        Return ConfigSupport.GetCfgItemValue(itemName)
    End Function

    ''' <summary>
    ''' Returns the file name of a resource we count on being available, such as the Menu or
    ''' Deliverables file. This information was formerly put in configDB, but proved difficult
    ''' to maintain.
    ''' </summary>
    ''' <param name="itemName">a string that must hold the simple filename - path is optional.</param>
    Public Shared Function GetCfgItemStaticData(ByVal itemName As String, ByVal keyName As String) As String
        ' Matching is exact and case-sensitive; any other pair returns the empty string, e.g.
        ' ("SOLBASEPATH", "FN7") gives "MSDynamicsSL.exe" but ("solbasepath", "FN7") gives "".
        Dim oReply As String = String.Empty
        If itemName = "WEBCONFIGPATH" AndAlso keyName = "FN" Then
            oReply = "WEB.CONFIG"
        ElseIf itemName = "ATCCONFIGPATH" AndAlso keyName = "FN" Then
            oReply = "TaskConfig.XML"
        ElseIf itemName = "SOLBASEPATH" AndAlso keyName = "FN" Then
            oReply = "DELTA.MNU"
        ElseIf itemName = "SOLBASEPATH" AndAlso keyName = "FN7" Then
            oReply = "MSDynamicsSL.exe"
        ElseIf itemName = "BFACONFIGPATH" AndAlso keyName = "FN" Then
            oReply = "dashboard\sfBFASetupPreferences.xml"
        ElseIf itemName = "OFFLINE" AndAlso keyName = "FN" Then
            oReply = "app_offline.htm"
        End If
        Return oReply
    End Function
    Public Shared Function GetTargetFilePath(ByVal theTarget As String) As String
        ' The configured folder has config substitutions applied and a trailing backslash ensured,
        ' then the static "FN" name is appended; for a target with no static name the result is
        ' just the folder.
        Dim oReply As String = UtilityToolkit.Strings.AddBS(ConfigSupport.SubstituteCfgVals(GetCfgItemValue(theTarget)))
        oReply &= GetCfgItemStaticData(theTarget, "FN")
        Return oReply
    End Function

    Public Shared Function GetAppRoot() As String
        Return UtilityToolkit.Strings.AddBS(ConfigSupport.SubstituteCfgVals(GetCfgItemValue("WEBCONFIGPATH")))
    End Function

    Public Shared Sub SetCfgItemValue(ByVal itemName As String, ByVal itemValue As String)
        ConfigSupport.SetCfgItemValue(itemName, itemValue)
    End Sub
    Public Shared Function GetInstallCDPath() As String
        Return UtilityToolkit.Strings.AddBS(GetCfgItemValue("INSTALLCDPATH"))
    End Function
    Public Shared Function GetInstallCDResourcePath() As String
        Return GetInstallCDPath() & "cfgTool\" & "data\"
    End Function
    ''' <summary>
    ''' When empty, GetInstallCDResource falls back to ATCConfigFileHostName for the host part of
    ''' the first override name.
    ''' </summary>
    Private Shared b_PrimarySiteHostNameForFileSpecs As String = String.Empty
    Public Shared Function GetInstallCDResource(ByVal itemName As String) As String
        Dim oReply As String = GetInstallCDResourcePath()
        Dim itemNamePathPlusOverride As String
        ' Two overrides are tried in order: data\<machine>\<host>-<item>, then
        ' data\<machine>\<item>. With machine "SRV1", host "web" and item "x.xml", the first match
        ' of "SRV1\web-x.xml" or "SRV1\x.xml" wins; otherwise data\x.xml is returned without
        ' checking that it exists.
        For i As Integer = 1 To 2
            If i = 1 Then
                Dim hostNameForFileSpecs As String = b_PrimarySiteHostNameForFileSpecs
                If hostNameForFileSpecs.Length = 0 Then hostNameForFileSpecs = ATCConfigFileHostName("^"c)
                itemNamePathPlusOverride = String.Format("{0}{1}\{2}-{3}", oReply, Environment.MachineName, hostNameForFileSpecs, itemName)
            Else
                itemNamePathPlusOverride = oReply & Environment.MachineName & "\" & itemName
            End If
            If File.Exists(itemNamePathPlusOverride) Then
                oReply = itemNamePathPlusOverride
                RaiseEvent LogMsg("Using Override - " & oReply)
                Return oReply
            End If
        Next
        Return oReply & itemName
    End Function
    Public Shared Function RemoveFile(ByVal strFileName As String) As Boolean
        Try
            ' Paths containing "/_" or ending in site_wrapup.sql (any case) are left in place and
            ' give False; any other failure propagates to the caller.
            If strFileName.IndexOf("/_") >= 0 Then Return False
            If strFileName.ToLower.EndsWith("site_wrapup.sql") Then Return False

            ' The read-only attribute is cleared first because File.Delete fails on read-only
            ' files.
            If UtilityToolkit.Sys.BitsSet(File.GetAttributes(strFileName), FileAttributes.ReadOnly) Then ' got a read only file to remove
                File.SetAttributes(strFileName, FileAttributes.Normal)
            End If
            File.Delete(strFileName)


        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Having no As clause, the function returns Object, which is why RemoveAllFilesBelow wraps it
    ''' in CInt. It works depth first: files, then subfolders, then this folder, adding every
    ''' removed file and folder to removeCount.
    ''' </summary>
    Public Shared Function NestedPathRemoval(ByVal path As String, ByVal removeThisLevel As Boolean, _
                                ByVal logErrorsOnly As Boolean, ByRef removeCount As Integer)
        ' logErrorsOnly: no assert on errors; removeCount: running tally of removed files and folders
        Try
            Dim filen As String
            Dim fileA As FileAttributes

            For Each filen In Directory.GetFiles(path)
                fileA = File.GetAttributes(filen)
                ' Any attribute set other than exactly Normal, e.g. ReadOnly with Archive, is
                ' reset so the delete is not blocked.
                If fileA <> FileAttributes.Normal Then
                    File.SetAttributes(filen, FileAttributes.Normal)
                End If
                Try
                    File.Delete(filen)
                    removeCount += 1
                Catch ex As Exception
                    ' The rethrow is caught by this same call's outer handler, which raises a
                    ' second Assert and returns the tally, so the rest of this folder is skipped
                    ' while the parent call carries on with its other subfolders.
                    If Not logErrorsOnly Then
                        RaiseEvent Assert(String.Format("Attempt to remove [{0}] failed: {1}", filen, ex))
                        Throw ex
                    Else
                        RaiseEvent LogMsg(String.Format("Skipped [{0}], delete failed: {1}", filen, ex))
                    End If
                End Try
            Next

            For Each subDir As String In Directory.GetDirectories(path)
                ' True is passed so each subfolder is itself deleted once its contents are gone.
                NestedPathRemoval(subDir, True, logErrorsOnly, removeCount)
            Next

            If removeThisLevel Then
                Try
                    ' The recursive delete also removes anything the file loop skipped.
                    Directory.Delete(path, True)
                    removeCount += 1
                Catch ex As Exception
                    If Not logErrorsOnly Then
                        RaiseEvent Assert(String.Format("Attempt to remove [{0}] failed: {1}", path, ex))
                        Throw ex
                    Else
                        RaiseEvent LogMsg(String.Format("Attempt to remove [{0}] failed: {1}", path, ex))
                    End If
                End Try
            End If
        Catch ex As Exception
            RaiseEvent Assert(String.Format("Attempt to remove [{0}] caused unexpected error: {1}", path, ex))
        End Try
        Return removeCount
    End Function

    Public Shared Function RemoveAllFilesBelow(ByVal startPath As String, ByVal warningsOnly As Boolean) As Integer
        If Not Directory.Exists(startPath) Then Return 0
        Dim ret As Integer
        ' The literal 0 starts the tally at zero, and the count comes back as the return value
        ' rather than through the ByRef argument.
        ret = CInt(NestedPathRemoval(startPath, False, warningsOnly, 0))
        RaiseEvent LogMsg(String.Format("Removed {0} files/folders below {1}", ret, startPath))
        Return ret
    End Function

    Public Shared Function UpdateSQL(ByRef smsg As String) As Boolean
        Dim sqlx As String = String.Empty
        Dim sqlPath As String = GetInstallCDResourcePath() & "Create_sfdocsys.sql"
        smsg = "Using script: " & sqlPath & vbCrLf
        Dim Conn As SqlConnection = Nothing
        Conn = ConnectToSql("SQLSERVER")
        If Conn Is Nothing Then
            smsg &= "Could not connect to server"
            Return False
        End If
        Dim cmd As New SqlCommand(sqlx, Conn)
        UpdateSQL = True

        ' DB_ID is NULL for an unknown database, and ISNULL turns that into 0, so only an existing
        ' database gives a positive id; a missing SQLDBN setting is sent as an empty name.
        sqlx = "SELECT ISNULL(DB_ID(@DBN),0) "
        cmd.CommandText = sqlx
        cmd.Parameters.AddWithValue("@DBN", If(GetCfgItemValue("SQLDBN"), String.Empty))
        If cmd.ExecuteScalar > 0 Then 'if exists yes ok
            smsg &= "DB Already exists"
            UpdateSQL = True
        Else 'Database does not exist
            cmd.Parameters.Clear()
            ' The dialog is pre-filled with the database name and returns the data, secondary and
            ' log file paths as FN(0), FN(1) and FN(2), which replace the placeholders below;
            ' Cancel closes the connection and returns False.
            Dim o As New frmDBPaths

            sqlx = UtilityToolkit.Strings.FileToStr(sqlPath)
            o.DBN = GetCfgItemValue("SQLDBN")

            If o.ShowDialog() = DialogResult.Cancel Then
                smsg &= "Create canceled"
                Conn.Close()
                Return False
            End If
            RaiseEvent Status("Creating DB")
            ' Configuration substitutions are made before the file placeholders are replaced.
            sqlx = ConfigSupport.SubstituteCfgVals(sqlx)
            sqlx = sqlx.Replace("$$MDF$$", o.FN(0))
            sqlx = sqlx.Replace("$$NDF$$", o.FN(1))
            sqlx = sqlx.Replace("$$LDF$$", o.FN(2))

            'Execute SQL 
            cmd.CommandTimeout = 300
            ' The 300-second timeout applies to every batch run on this command.
            UpdateSQL = ExecuteSQLBatches(cmd, sqlx)

        End If
        Conn.Close()

        ' XTS is switched off for creation, CfgSQL and the first PDM package, then restored and
        ' followed by CfgSQL, the XTS package and the PDM package again. An empty or unreadable
        ' EnableXTS counts as off.
        Dim lxts As Boolean = ConfigSupport.GetCfgItemValue("EnableXTS", False)
        If lxts Then
            SetCfgItemValue("EnableXTS", CStr(False))
        End If

        ' AndAlso skips CfgSQL when creation failed, and none of the packages is then applied.
        UpdateSQL = UpdateSQL AndAlso CfgSQL(smsg)

        If UpdateSQL Then
            ' Only the first ApplySFPackage call below is affected: that call clears the flag, so
            ' a version change in the later PDM call raises an Assert as well.
            SuppressIntegrationVersionChangeAssertion = True
            If Not ApplySFPackage(GetInstallCDPath() & "PackageData\PDMPack_1.xml", GetCfgItemValue("SQLDBN"), False) Then
                If DSLIntegrationVersionChangeDetected Then
                    RaiseEvent Status("Integration version has changed - reapply package (but this is only create, not deploy)")
                Else
                    RaiseEvent Status("Failed to apply SFPMS package")
                    MsgBox("Failed to apply sfPMS package -- see log")
                End If
            End If

            If lxts Then

                ' The result of this second CfgSQL run is ignored.
                CfgSQL(smsg)

                SetCfgItemValue("EnableXTS", CStr(True))
                If Not ApplyXTSPackageNow() Then
                    MsgBox("Failed to apply XTS package -- see log")
                End If

                If Not ApplySFPackage(GetInstallCDPath() & "PackageData\PDMPack_1.xml", GetCfgItemValue("SQLDBN"), False) Then
                    If DSLIntegrationVersionChangeDetected Then
                        RaiseEvent Status("Integration version has changed - reapply package (but this is only create, not deploy)")
                    Else
                        RaiseEvent Status("Failed to apply SFPMS package")
                        MsgBox("Failed to apply sfPMS package -- see log")
                    End If
                End If

            End If

            ' Load External DB package
            If Not ApplySFPackage(GetInstallCDPath() & "PackageData\sf4c_package_2.xml", GetCfgItemValue("SQLSOLSYSDBN"),
                                  ConfigSupport.GetCfgItemValue("ApplyCST", False)) Then
                ' Reached when the external package fails; it targets SQLSOLSYSDBN, takes
                ' PublishCST from ApplyCST (default False), and its hash is saved in that
                ' database.
                RaiseEvent Status("Failed to apply External DB package")
                MsgBox("Failed to apply External DB package -- see log")
            End If
        End If
    End Function

    Public Shared Function ApplyXTSPackageNow() As Boolean
        ApplyXTSPackageNow = True
        ' The file name contains "XTSPack", so on success its hash is saved under
        ' LastXTSPackageHash in SQLDBN.
        If Not ApplySFPackage(GetInstallCDPath() & "PackageData\XTSPack_1.xml", GetCfgItemValue("SQLDBN"), False) Then
            RaiseEvent Status("Failed to apply XTS package")
            ApplyXTSPackageNow = False
        End If
    End Function
    Public Shared Function StoreEMLOAuthToken(ByVal valueToStore As String) As String
        'Returns "Stored" or whatever error message was encountered
        Dim conn As SqlConnection = ConnectToSql("SQLSERVER")
        Dim theResult As String
        If conn Is Nothing Then
            theResult = "Could not connect"
        Else
            Dim cmd As New SqlCommand("", conn)
            Try
                ' A failed database switch, a missing xtsconfig table (raised at severity 16) or
                ' any other SQL error surfaces as an exception whose message becomes the result.
                conn.ChangeDatabase(GetCfgItemValue("SQLDBN"))
                Dim sqlScript As New StringBuilder
                ' The row is inserted with a fixed key when absent, then updated only when its
                ' value differs, so the script leaves exactly one current EML.oAuthData value.
                sqlScript.AppendLine("IF OBJECT_ID('dbo.xtsconfig') is null BEGIN").
                    AppendLine("   Raiserror( 'XTS Configuration not available',16,1);").
                    AppendLine("    RETURN;").
                    AppendLine("END;").
                    AppendLine("If Not EXISTS ( SELECT * FROM xtsConfig WHERE [ValueName] = 'EML.oAuthData' and PartnerType = 'EML')").
                    AppendLine("    INSERT [xtsConfig]([XTSValueKey],[PartnerType],[ValueName],[ValueType],[ValueLength],[Value]) ").
                    AppendLine("		VALUES('DF7E0ED9-0E2B-46E8-A791-D18F90773A8F','EML','EML.oAuthData','C',-1,@VV);").
                    AppendLine("UPDATE dbo.xtsConfig SET Value = @VV WHERE ValueName = 'EML.oAuthData' and PartnerType = 'EML'").
                    AppendLine("		and Value <> @VV;")
                ' One VarChar parameter feeds both the insert and the update.
                DataAccessLayerBase.AddParameterToCmd(cmd,
                      "@VV", SqlDbType.VarChar, "", valueToStore)
                cmd.CommandText = sqlScript.ToString
                cmd.CommandType = CommandType.Text
                cmd.ExecuteNonQuery()
                theResult = "Stored"
            Catch ex As Exception
                theResult = ex.Message
            Finally
                ' The connection is closed whether the script succeeded or failed; when
                ' ConnectToSql returned Nothing this block is never reached.
                If conn IsNot Nothing Then
                    If conn.State = ConnectionState.Open Then
                        conn.Close()

                    End If
                End If
            End Try
        End If
        Return theResult
    End Function

End Class
