Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Text

Namespace Global.Bradenex.ApplyPackageSupport

    ''' <summary>
    ''' Applies an update package (see RawSchema) to a SQL Server. LoadPackage reads the package
    ''' file, Connect opens the system database, EnumAppDatabases lists the databases the package's
    ''' scripts go to, and Apply walks the package: its files are written, every other collection's
    ''' rows are handed to ProcessItem, and then each SQLScript row runs, split into batches at GO,
    ''' in every database of AppDbList.
    ''' </summary>
    Public MustInherit Class UpdateEngineBase

        Public Enum DetailLevels
            Summary = 0
            EachChange = 1
            EachStatement = 2
        End Enum

        ' Collections the engine handles itself; every other one goes to ProcessItem.
        Public Const SettingsTable As String = "UpdateSetting"
        Public Const ScriptTable As String = "SQLScript"
        Public Const FileTable As String = "PackageFile"
        Public Const AppDbListTable As String = "AppDbList"

        Public Event Status(ByVal msg As String)
        Public Event OnBeginNextStage(ByVal msg As String, ByVal NumberOfIncrements As Integer)
        Public Event ProcessIncrement(ByVal msg As String)
        Public Event InnerProgress(ByVal pct As Double)
        Public Event LogInfo(ByVal msg As String)

        Public DetailLevel As DetailLevels = DetailLevels.Summary
        Public dsPackage As RawSchema
        Public dsSQLINfo As New DataSet
        Public ServerName As String = String.Empty
        Public SysDbName As String = String.Empty
        Public UID As String = String.Empty
        Public PWD As String = String.Empty
        Public lUpdateSql As Boolean
        Public lErrorAbort As Boolean
        Public WarningsCount As Integer
        Public SchemaChangesApplied As Integer
        Public TreatErrorsAsWarnings As Boolean
        Public FullTextRedefine As Boolean

        Protected SqlSysCmd As SqlCommand
        Private _connection As SqlConnection

        Public ReadOnly Property Connected As Boolean
            Get
                Return _connection IsNot Nothing AndAlso _connection.State = ConnectionState.Open
            End Get
        End Property

        ''' <summary>Reads the package file into ds, making a new RawSchema when ds is Nothing.</summary>
        Public Function LoadPackage(ByRef ds As RawSchema, ByVal fn As String) As Boolean
            Try
                If ds Is Nothing Then ds = New RawSchema
                ds.ReadXml(fn, XmlReadMode.InferSchema)
                dsPackage = ds
                LogMsg(String.Format("Package {0}: {1} collections", fn, ds.Tables.Count))
                Return True
            Catch ex As Exception
                StatusMsg("Unable to load package " & fn & ": " & ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>Opens the system database with UID/PWD, or the Windows login when UID is empty.</summary>
        Public Function Connect() As Boolean
            Disconnect()
            Dim csb As New SqlConnectionStringBuilder
            Try
                csb.DataSource = ServerName
                csb.InitialCatalog = SysDbName
                If UID.Length > 0 Then
                    csb.UserID = UID
                    csb.Password = PWD
                Else
                    csb.IntegratedSecurity = True
                End If
                csb.ApplicationName = "ICTool"
                _connection = New SqlConnection(csb.ConnectionString)
                _connection.Open()
                SqlSysCmd = New SqlCommand(String.Empty, _connection)
                SqlSysCmd.CommandTimeout = 0
                LogMsg("Connected to " & ServerName & ", database " & SysDbName)
                Return True
            Catch ex As Exception
                StatusMsg(String.Format("Unable to connect to SQL Server [{0}] database [{1}]: {2}", ServerName, SysDbName, ex.Message))
                Disconnect()
                Return False
            End Try
        End Function

        Public Sub Disconnect()
            If _connection IsNot Nothing Then
                _connection.Dispose()
                _connection = Nothing
            End If
            SqlSysCmd = Nothing
        End Sub

        ''' <summary>
        ''' Fills dsSQLINfo's AppDbList (DatabaseName) with the user databases on the server whose
        ''' names match the LIKE pattern; Nothing lists them all. Returns how many were found.
        ''' </summary>
        Public Function EnumAppDatabases(ByVal namePattern As String) As Integer
            If dsSQLINfo Is Nothing Then dsSQLINfo = New DataSet
            Dim tbl As DataTable = dsSQLINfo.Tables(AppDbListTable)
            If tbl Is Nothing Then
                tbl = dsSQLINfo.Tables.Add(AppDbListTable)
                tbl.Columns.Add("DatabaseName", GetType(String))
            End If
            tbl.Clear()
            If Not Connected Then Return 0
            Using cmd As New SqlCommand("SELECT name AS DatabaseName FROM master.dbo.sysdatabases WHERE dbid > 4 AND name LIKE @pattern ORDER BY name", _connection)
                cmd.Parameters.AddWithValue("@pattern", If(String.IsNullOrEmpty(namePattern), "%", namePattern))
                Using rdr As SqlDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        tbl.Rows.Add(rdr.GetString(0))
                    End While
                End Using
            End Using
            tbl.AcceptChanges()
            Return tbl.Rows.Count
        End Function

        ''' <summary>
        ''' Applies the loaded package; True when nothing failed (failures count as warnings with
        ''' TreatErrorsAsWarnings).
        ''' </summary>
        Public Overridable Function Apply() As Boolean
            If dsPackage Is Nothing Then
                StatusMsg("No package loaded")
                Return False
            End If
            If Not Connected Then
                StatusMsg("Not connected to SQL Server")
                Return False
            End If
            lErrorAbort = False

            For Each tbl As DataTable In dsPackage.Tables
                If tbl.Rows.Count = 0 OrElse tbl.TableName = SettingsTable OrElse tbl.TableName = ScriptTable Then Continue For
                RaiseEvent OnBeginNextStage("Applying " & tbl.TableName, tbl.Rows.Count)
                Dim i As Integer = 0
                For Each oRow As DataRow In tbl.Rows
                    Try
                        If tbl.TableName = FileTable Then
                            WritePackageFile(oRow)
                        Else
                            ProcessItem(tbl.TableName, oRow)
                        End If
                    Catch ex As Exception
                        StatusMsg(tbl.TableName & ": " & ex.Message)
                        lErrorAbort = True
                    End Try
                    If Not CheckError() Then Return False
                    i += 1
                    SetInnerProgress(i / tbl.Rows.Count)
                Next
                RaiseEvent ProcessIncrement(Nothing)
            Next

            If lUpdateSql AndAlso dsPackage.Tables(ScriptTable) IsNot Nothing Then
                If Not RunScripts() Then Return False
                ' Back to the system database the items work in.
                If SysDbName.Length > 0 Then _connection.ChangeDatabase(SysDbName)
            End If

            LogMsg(String.Format("Package applied: {0} script batches, {1} warnings", SchemaChangesApplied, WarningsCount))
            Return Not lErrorAbort
        End Function

        ''' <summary>Runs every SQLScript row (Name, TSQL, Kind) in each database of AppDbList.</summary>
        Private Function RunScripts() As Boolean
            Dim dbNames As New List(Of String)
            If dsSQLINfo IsNot Nothing AndAlso dsSQLINfo.Tables(AppDbListTable) IsNot Nothing Then
                For Each dr As DataRow In dsSQLINfo.Tables(AppDbListTable).Rows
                    If dr.RowState <> DataRowState.Deleted Then dbNames.Add(CStr(dr("DatabaseName")).Trim)
                Next
            End If
            If dbNames.Count = 0 Then dbNames.Add(SysDbName)

            Dim scripts As DataTable = dsPackage.Tables(ScriptTable)
            For Each dbn As String In dbNames
                RaiseEvent OnBeginNextStage("Updating database " & dbn, scripts.Rows.Count)
                _connection.ChangeDatabase(dbn)
                Using cmd As New SqlCommand(String.Empty, _connection)
                    cmd.CommandTimeout = 0
                    For Each sRow As DataRow In scripts.Rows
                        Dim sName As String = ColumnText(sRow, "Name")
                        ' Full-text index definitions are rebuilt only when asked for.
                        If String.Compare(ColumnText(sRow, "Kind"), "FTX", True) = 0 AndAlso Not FullTextRedefine Then
                            LogMsg("Skipped full-text definition " & sName)
                            Continue For
                        End If
                        If DetailLevel >= DetailLevels.EachChange Then LogMsg(dbn & ": " & sName)
                        For Each batch As String In BatchTSQL(ColumnText(sRow, "TSQL"))
                            If DetailLevel >= DetailLevels.EachStatement Then LogMsg(batch)
                            cmd.CommandText = batch
                            Try
                                cmd.ExecuteNonQuery()
                                SchemaChangesApplied += 1
                            Catch ex As SqlException
                                StatusMsg(String.Format("{0} [{1}] near line {2}: {3}", dbn, sName, ex.LineNumber, ex.Message))
                                lErrorAbort = True
                            End Try
                            If Not CheckError() Then Return False
                        Next
                    Next
                End Using
                RaiseEvent ProcessIncrement(Nothing)
            Next
            Return True
        End Function

        ''' <summary>A failure stops the apply, unless errors are taken as warnings.</summary>
        Private Function CheckError() As Boolean
            If Not lErrorAbort Then Return True
            If TreatErrorsAsWarnings Then
                WarningsCount += 1
                lErrorAbort = False
                Return True
            End If
            StatusMsg("Package apply aborted")
            Return False
        End Function

        Private Sub WritePackageFile(ByVal oRow As DataRow)
            Dim fn As String = DynamicPath(ColumnText(oRow, "Path"))
            If fn.Length > 0 AndAlso Not fn.EndsWith("\") AndAlso Not fn.EndsWith("/") Then fn &= "\"
            fn &= ColumnText(oRow, "FileName")
            StatusMsg("Writing " & fn)
            Base64ToFile(ColumnText(oRow, "FileData"), fn, ColumnText(oRow, "EncodeMethod"))
        End Sub

        Private Shared Function ColumnText(ByVal oRow As DataRow, ByVal col As String) As String
            If Not oRow.Table.Columns.Contains(col) OrElse oRow.IsNull(col) Then Return String.Empty
            Return CStr(oRow(col))
        End Function

        ''' <summary>Resolves a package path token such as [SIVBASE]; a plain path stays as it is.</summary>
        Protected Overridable Function DynamicPath(ByVal sPath As String) As String
            Return sPath
        End Function

        ''' <summary>Handles one row of a package collection the engine does not handle itself.</summary>
        Protected MustOverride Sub ProcessItem(ByVal sItemName As String, ByVal oRow As DataRow)

        ''' <summary>The package's UpdateSetting (Name, Value) for the name, or an empty string.</summary>
        Public Function GetUpdateSetting(ByVal name As String) As String
            If dsPackage IsNot Nothing AndAlso dsPackage.Tables(SettingsTable) IsNot Nothing Then
                For Each dr As DataRow In dsPackage.Tables(SettingsTable).Rows
                    If String.Compare(ColumnText(dr, "Name"), name, True) = 0 Then Return ColumnText(dr, "Value")
                Next
            End If
            Return String.Empty
        End Function

        Public Sub StatusMsg(ByVal msg As String)
            RaiseEvent Status(msg)
        End Sub

        Protected Sub LogMsg(ByVal msg As String)
            RaiseEvent LogInfo(msg)
        End Sub

        ''' <summary>Reports progress within the current stage, 0 to 1.</summary>
        Public Sub SetInnerProgress(ByVal pct As Double)
            RaiseEvent InnerProgress(Math.Max(0, Math.Min(1, pct)))
        End Sub

        ''' <summary>
        ''' Decodes item data: base64 text, gzip-compressed first when the encode method is GZ or
        ''' GZIP; method TXT means the data is plain text.
        ''' </summary>
        Public Function DecodeBase64(ByVal data As String, ByVal encodeMethod As String) As Byte()
            Dim method As String = If(encodeMethod, String.Empty).Trim.ToUpperInvariant
            If method = "TXT" Then Return Encoding.Default.GetBytes(If(data, String.Empty))
            Dim raw As Byte() = Convert.FromBase64String(If(data, String.Empty))
            If method = "GZ" OrElse method = "GZIP" Then
                Using src As New MemoryStream(raw), gz As New GZipStream(src, CompressionMode.Decompress), dst As New MemoryStream
                    gz.CopyTo(dst)
                    Return dst.ToArray
                End Using
            End If
            Return raw
        End Function

        Public Function DecodeData(ByVal data As String, ByVal encodeMethod As String) As String
            Return Encoding.Default.GetString(DecodeBase64(data, encodeMethod))
        End Function

        Public Sub Base64ToFile(ByVal data As String, ByVal fn As String, ByVal encodeMethod As String)
            ' Package paths use backslashes; they name folders on any system.
            fn = fn.Replace("\"c, Path.DirectorySeparatorChar)
            Dim folder As String = Path.GetDirectoryName(fn)
            If Not String.IsNullOrEmpty(folder) Then Directory.CreateDirectory(folder)
            File.WriteAllBytes(fn, DecodeBase64(data, encodeMethod))
        End Sub

        ''' <summary>Splits a T-SQL script into batches at lines holding only GO; empty batches are dropped.</summary>
        Public Shared Function BatchTSQL(ByVal tSql As String) As ArrayList
            Dim list As New ArrayList
            Dim batch As New StringBuilder
            For Each ln As String In If(tSql, String.Empty).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                If String.Compare(ln.Trim, "GO", True) = 0 Then
                    If batch.ToString.Trim.Length > 0 Then list.Add(batch.ToString)
                    batch.Length = 0
                Else
                    batch.Append(ln).Append(vbCrLf)
                End If
            Next
            If batch.ToString.Trim.Length > 0 Then list.Add(batch.ToString)
            Return list
        End Function

    End Class

End Namespace
