' Applies an update package for Sol on top of UpdateEngineBase. The base Apply hands each
' collection's rows to ProcessItem, which routes screen, CST package and CST binary rows to their
' handlers. SqlSysCmd is a command shared by every handler, so each handler clears its parameters
' when it is done. CST binary rows are written to dbo.CustomVBA in one transaction for the whole
' table, guarded by a flag that Apply resets at the start of each run.
Imports UtilityToolkit.Files
Imports Microsoft.Win32
Imports Bradenex.ApplyPackageSupport
Imports UtilityToolkit.Strings

''' <summary>
''' Package apply engine for Sol 
''' </summary>
Public Class SolUpdateEngine
    Inherits Bradenex.ApplyPackageSupport.UpdateEngineBase

    ''' <summary>
    ''' An empty value makes ProcessItem skip every screen row, and this value is what the [SIVBASE]
    ''' token resolves to.
    ''' </summary>
    Public SIVPath As String = ""            ' Destination SIV, if applicable
    Public PublishCST As Boolean            ' Publish CST or not?
    Private LastObjectId As Integer
    ''' <summary>
    ''' When above zero, every inserted CST row takes this sequence; the delete pass always removes
    ''' this sequence too, including 0 at the default.
    ''' </summary>
    Public AltCSTSequence As Integer = 0
    ''' <summary>
    ''' Set once the CSTData table has been handled, so later rows of the same table return at once.
    ''' </summary>
    Private AlreadyProcessedCSTBinary As Boolean = False


    Protected Overrides Function DynamicPath(ByVal sPath As String) As String
        Select Case sPath

            Case "[SIVBASE]"
                Return SIVPath
        End Select
        Return MyBase.DynamicPath(sPath)
    End Function


    ''' <summary>
    ''' CST collections are handled only while connected with PublishCST set; unknown collections
    ''' are reported but don't stop the run.
    ''' </summary>
    Protected Overrides Sub ProcessItem(ByVal sItemName As String, ByVal oRow As System.Data.DataRow)
        Select Case sItemName
            Case "xsfScreen"
                If SIVPath <> "" Then ProcessScreen(oRow)
            Case "DeltaMNU"         'Don't process current menu.
            Case "CSTList"
            Case "CSTPackage"
                If Connected AndAlso PublishCST Then ProcessCSTData(oRow)
            Case "CSTData"
                If Connected AndAlso PublishCST Then ProcessCSTBinaryData(oRow)
            Case Else
                StatusMsg("Unexpected collection in package: " & sItemName)
        End Select
    End Sub

    Public Sub ProcessScreen(ByVal oRow As Bradenex.ApplyPackageSupport.RawSchema.xsfScreenRow)
        Dim sID, sPermitWho As String

        sID = oRow("number")
        sPermitWho = oRow("AutoPermit")

        StatusMsg("Processing Screen " & sID & ", Version " & oRow.VersionString)
        ' Parameters added here stay until the Clear at the end, so the permit command reuses
        ' @number, @name, @screentype and @module alongside @PermitWho.
        SqlSysCmd.CommandText = GetUpdateSetting("TSQL.AddScreen")
        SqlSysCmd.Parameters.AddWithValue("@number", sID)
        SqlSysCmd.Parameters.AddWithValue("@name", oRow("name"))
        SqlSysCmd.Parameters.AddWithValue("@screentype", oRow("ScreenType"))
        SqlSysCmd.Parameters.AddWithValue("@module", oRow("Module"))
        Try
            SqlSysCmd.ExecuteNonQuery()
            If sPermitWho <> "" Then
                SqlSysCmd.CommandText = GetUpdateSetting("TSQL.AddPermit")
                SqlSysCmd.Parameters.AddWithValue("@PermitWho", sPermitWho)
                SqlSysCmd.ExecuteNonQuery()
            End If
        Catch ex As SqlClient.SqlException
            lErrorAbort = True
            StatusMsg(ex.Message)
        End Try

        If oRow.ScreenType = "S" Then
            ' SIVPath is joined without adding a separator, so it must already end in one for the
            ' file, for example 1234.exe, to land in the SF folder.
            Base64ToFile(oRow.APPDATA, SIVPath & "SF\" & sID & ".exe", oRow("EncodeMethod"))
        End If
        SqlSysCmd.Parameters.Clear()
    End Sub


    Public Sub ProcessMenu(ByVal oRow As Bradenex.ApplyPackageSupport.RawSchema.DeltaMNURow)
        Exit Sub                                    ' Disabled for now.
    End Sub

    ''' <summary>
    ''' Takes any row of the CSTData table but processes the whole table: it first deletes the
    ''' existing CustomVBA entries for each screen, entity and sequence, then inserts every row.
    ''' </summary>
    Public Sub ProcessCSTBinaryData(ByVal startRow As DataRow)
        Dim oRow As DataRow
        Dim sLastScrn As String = ""
        Dim bOK As Boolean = True
        ' Both passes report progress against twice the row count. For example, 5 rows give 10.
        ' The delete pass counts only changes of screen, entity or sequence, so progress can end
        ' below 1.
        Dim iMaxRows As Integer = startRow.Table.Rows.Count * 2
        Dim iRows As Integer = 0

        If AlreadyProcessedCSTBinary Then Return
        SqlSysCmd.Transaction = SqlSysCmd.Connection.BeginTransaction
        Try
            SqlSysCmd.CommandType = CommandType.Text
            SqlSysCmd.CommandText = "DELETE FROM dbo.CustomVBA WHERE EntityID = @EntityID AND ScreenID = @ScreenID AND Sequence IN (@AltSeq, @Sequence)"
            SqlSysCmd.Parameters.Add("@EntityID", SqlDbType.VarChar).Size = 47
            SqlSysCmd.Parameters.Add("@ScreenID", SqlDbType.VarChar)
            SqlSysCmd.Parameters.Add("@Sequence", SqlDbType.SmallInt)
            SqlSysCmd.Parameters.Add("@AltSeq", SqlDbType.SmallInt).Value = AltCSTSequence
            SqlSysCmd.Parameters("@Sequence").Value = AltCSTSequence
            For Each oRow In startRow.Table.Rows
                ' The delete runs only when ScreenID, EntityID or sequence differs from the
                ' previous row. Rows with a null ScreenID are skipped in both passes.
                If Not oRow.IsNull("screenId") AndAlso sLastScrn <> oRow("ScreenID") & "|" & oRow("EntityID") & "|" & oRow("sequence") Then
                    ' The key is compared only with the previous row. For rows A|E1|1, A|E1|1,
                    ' A|E1|2, two deletes run, but a key that comes back after a different one is
                    ' deleted again.
                    sLastScrn = oRow("ScreenID") & "|" & oRow("EntityID") & "|" & oRow("sequence")
                    SqlSysCmd.Parameters("@EntityID").Value = oRow("EntityID")
                    SqlSysCmd.Parameters("@ScreenID").Value = oRow("ScreenID")
                    SqlSysCmd.Parameters("@Sequence").Value = oRow("sequence")
                    SqlSysCmd.ExecuteNonQuery()
                    iRows += 1
                    SetInnerProgress(iRows / iMaxRows)
                End If
            Next oRow

            ' The insert is skipped for a screen when xsfConfig holds Key 'CST-' plus the screen
            ' ID with Value '0' for company [ALL]; the delete pass has still run for that screen.
            SqlSysCmd.CommandText = "IF not exists( SELECT * FROM dbo.xsfConfig WHERE [CompanyID]='[ALL]' AND [Key] = 'CST-' + @ScreenId AND [Value] = '0') " &
                                " INSERT INTO [dbo].[CustomVBA]([CustomId], [Description], [EntityId], [RecordIndex], [ScreenId], [Sequence], [Version], [PropData]) VALUES(" &
                                "'', @Description, @EntityId, @RecordIndex, @ScreenId, @Sequence, @Version, @PropData)"
            ' The delete-pass parameters remain in the collection and are reused, so only the
            ' insert-only ones are added.
            SqlSysCmd.Parameters.Add("@Description", SqlDbType.VarChar).Size = 255
            SqlSysCmd.Parameters.Add("@PropData", SqlDbType.Image)
            SqlSysCmd.Parameters.Add("@RecordIndex", SqlDbType.SmallInt)
            SqlSysCmd.Parameters.Add("@Version", SqlDbType.SmallInt)
            For Each oRow In startRow.Table.Rows
                Dim TempStr As String

                If Not oRow.IsNull("screenId") Then
                    SqlSysCmd.Parameters("@EntityID").Value = oRow("EntityID")
                    SqlSysCmd.Parameters("@ScreenID").Value = oRow("ScreenID")
                    ' For example, with AltCSTSequence 3 every row is inserted as sequence 3; with
                    ' 0 each row keeps its own sequence.
                    SqlSysCmd.Parameters("@Sequence").Value = IIf(AltCSTSequence > 0, AltCSTSequence, oRow("sequence"))
                    SqlSysCmd.Parameters("@Description").Value = oRow("Description")
                    SqlSysCmd.Parameters("@RecordIndex").Value = oRow("RecordIndex")
                    SqlSysCmd.Parameters("@Version").Value = oRow("Version")
                    TempStr = oRow("PropData")
                    ' PropData arrives as an encoded string and is decoded with the row's
                    ' EncodeMethod before it goes into the image column.
                    SqlSysCmd.Parameters("@PropData").Value = Me.DecodeBase64(TempStr, oRow("EncodeMethod"))
                    SqlSysCmd.ExecuteNonQuery()
                    iRows += 1
                    SetInnerProgress(iRows / iMaxRows)
                End If
            Next oRow
        Catch ex As Exception
            StatusMsg(ex.Message)
            lErrorAbort = True
            bOK = False
        Finally
            ' This is set even after a failure, so the remaining rows of the table don't retry
            ' within this Apply.
            AlreadyProcessedCSTBinary = True
            If SqlSysCmd.Transaction IsNot Nothing Then
                If bOK Then
                    SqlSysCmd.Transaction.Commit()
                Else
                    SqlSysCmd.Transaction.Rollback()
                End If
            End If
            SqlSysCmd.Parameters.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Handles only rows whose Level is "100": it decodes the CSTData text with the row's
    ''' EncodeMethod and writes it to SF/CSTDATA.CST under SIVPath.
    ''' </summary>
    Public Sub ProcessCSTData(ByVal oRow As DataRow)
        Dim sCST As String
        Dim sCSTFile As String

        If oRow("Level") <> "100" Then Exit Sub

        StatusMsg("CST Import ")

        sCST = oRow("CSTData")

        sCSTFile = AddBS(SIVPath) & "SF/CSTDATA.CST"

        sCST = DecodeData(sCST, oRow("EncodeMethod"))
        StrToFile(sCST, sCSTFile)

    End Sub

    Public Overrides Function Apply() As Boolean
        Dim bResult As Boolean

        ' Reset before the base run so the CSTData table is processed once in each Apply call.
        AlreadyProcessedCSTBinary = False
        bResult = MyBase.Apply()

        If bResult Then

        End If
        Return bResult

    End Function
End Class
