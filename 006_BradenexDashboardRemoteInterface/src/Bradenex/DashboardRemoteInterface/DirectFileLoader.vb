' Loads files into a SQL Server catalog through one set of class-level connections and prepared
' commands, and can attach a stored file to a document. TestConnect must run first, because it
' creates the shared connection and checks role membership. ConnectTo then opens that connection
' and builds the commands, and Disconnect closes it and drops them. StoreLocalFile reads and
' hashes a file, resolves its folder with FolderKey, skips it when IsTargetAlreadyCataloged finds
' a match, and otherwise hands it to StoreIntoCatalog, which can follow the store with
' AttachToDocument. All state is shared, so every caller in the process uses the same connection,
' commands, error text and last-result fields.
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.Data.SqlClient
Imports system.Runtime.Remoting.Lifetime.LeaseState
Imports System.Runtime.Remoting.Messaging
Imports System.Web.Services.Description
Imports Bradenex.Entityschema
Imports UtilityToolkit

Namespace Global.Bradenex.DashboardRemoteInterface

''' <summary>
''' Every member is Shared, and the constructor throws, so the class is only ever used through its
''' static members.
''' </summary>
Public NotInheritable Class DirectFileLoader
    'shareable db connection object
    Protected Shared DBConnection As SqlConnection
    ''' <summary>
    ''' Second connection with a smaller packet size, opened on first demand by StoreIntoCatalog for
    ''' payloads of 102,400,000 bytes or more and kept open until Disconnect.
    ''' </summary>
    Protected Shared DBHugeConnection As SqlConnection
    'shareable cmd tactical objects
    Protected Shared cmdResolveFolderKey As SqlCommand
    Protected Shared cmdResolveFileKey As SqlCommand
    Protected Shared cmdStoreFile As SqlCommand
    Protected Shared cmdAttachFile As SqlCommand
    Protected Shared cmdCheckForFile As SqlCommand
    Protected Shared cmdCreateFolder As SqlCommand
    Protected Shared cmdCheckTargetMatch As SqlCommand
    ''' <summary>
    ''' Cache of folder name to container key, keyed by the exact string passed in, using the
    ''' dictionary's default case-sensitive comparison.
    ''' </summary>
    Protected Shared FolderKeyStore As Dictionary(Of String, Guid)


#Region " sql statement constants "
    ''' <summary>
    ''' Counts catalog rows with a given content hash, whatever their name, folder or project.
    ''' </summary>
    Const CONST_CheckForFile As String = "SELECT COUNT(*) as FileCnt FROM dbo.[vsf_FileCatalog] fc  WHERE fc.[DataHash]= @pDataHash "
    Const CONST_CheckTargetMatch As String = "SELECT COUNT(*) as FileCnt FROM dbo.[vsf_FileCatalog] fc  WHERE fc.[DataHash]= @pDataHash and ISNULL(fc.Project,'') = @pProject AND fc.FileName = @pFileName and ISNULL(fc.ContainerKey,fc.dockey) = ISNULL(@pFolderKey, fc.DocKey) "
    ''' <summary>
    ''' Matches on the full path built by dbo.f_FullContainerName and returns the key as text, which
    ''' callers parse with New Guid.
    ''' </summary>
    Const CONST_ResolveFolderKey As String = "SELECT cast( ItemContainerKey as varchar(44)) FROM dbo.xsfItemContainer " & _
                " WHERE dbo.f_FullContainerName( ItemContainerKey ) = @pv"
    Const CONST_ResolveFileKey As String = "SELECT cast( DocKey as varchar(44)) FROM dbo.xsfFile ff WHERE ContainerKey = @pFolderKey and ff.filename = @pv and ((ISNULL(@pProject,'') = '') OR ( ISNULL(ff.Project,'') = @pProject))"

    ''' <summary>
    ''' The caller supplies the new key, parent key, label and creation time; no other columns are
    ''' set here.
    ''' </summary>
    Const CONST_CreateFolder As String = "INSERT INTO [dbo].[xsfItemContainer] ( [ItemContainerKey],[ParentKey],[Label],[Created] ) " + _
            "VALUES( @pItemContainerKey,@pParentKey,@pLabel,@pCreated ) "

#End Region  'sql statement constants

#Region " public directFileLoadingInterface properties and methods as shared "


    ''' <summary>
    ''' Set by StoreIntoCatalog to the stored key on success and to Guid.Empty on failure.
    ''' </summary>
    Private Shared b_lastCatalogKey As Guid
    ''' <summary>
    ''' Reset to False at the start of every store and set only when an attachment is attempted
    ''' after a successful store.
    ''' </summary>
    Private Shared b_LastCatalogAlsoAttached As Boolean
    ''' <summary>
    ''' Receives the message from TestConnect failures and the full exception text from store and
    ''' attach failures.
    ''' </summary>
    Private Shared _lastError As String = String.Empty
    ''' <summary>
    ''' Appended, after a hyphen, to the connection string that TestConnect builds, so it must be
    ''' set before TestConnect runs to take effect.
    ''' </summary>
    Private Shared b_SQLConnectionAppID As String = "sfFileLoader"

    Public Sub New()
        Throw New ApplicationException("This class should not be instantiated")
    End Sub

    ''' <summary>
    ''' Reading returns the pending error and clears it, so a second read returns an empty string
    ''' until a new failure happens.
    ''' </summary>
    Public Shared ReadOnly Property LastError() As String
        Get
            Dim l_LastError As String = _lastError
            _lastError = String.Empty
            Return l_LastError
        End Get
    End Property

    Public Shared Property DirectConnectionAppID() As String
        Get
            Return b_SQLConnectionAppID
        End Get
        Set(ByVal Value As String)
            b_SQLConnectionAppID = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds and keeps the shared connection string, then opens the connection only to check
    ''' rights and closes it again; ConnectTo does the real opening afterwards. An empty string
    ''' returns False before any connection object is made.
    ''' </summary>
    Public Shared Function TestConnect(ByVal connectionInfo As String) As Boolean
        If connectionInfo.Length = 0 Then Return False

        ' The suffix is joined straight onto the caller's text, so the last item of connectionInfo
        ' receives the hyphen and app ID; integrated security and a 6-second connect timeout are
        ' added after it.
        connectionInfo &= $"-{b_SQLConnectionAppID};Trusted_Connection=True;Connect Timeout=6;"

        ' Sets Packet Size to 32767 through the toolkit helper; StoreIntoCatalog later copies this
        ' string and lowers the value to 4096 for the large-payload connection.
        connectionInfo = UtilityToolkit.Strings.SetValueItem(connectionInfo, "Packet Size", "32767")

        DBConnection = New SqlConnection(connectionInfo)
        'test the connection attributes by opening the db..
        Try
            ' The query adds membership in db_owner to membership in BradenexStoreFiles (a NULL
            ' for the second role counts as 0), so either role gives a result above zero.
            DBConnection.Open()
            ' test to be sure we have appropreate SQL rights..
            Dim IsStorer As Integer = CType(New SqlCommand("SELECT is_member('db_owner') +  ISNULL(is_member('BradenexStoreFiles'), 0) as IsStorer ",
                DBConnection
            ).ExecuteScalar, Integer)
            DBConnection.Close()
            Return (IsStorer > 0)
        Catch ex As Exception
            ' Any failure, including a failed open or query, is kept for LastError and reported as
            ' False.
            _lastError = ex.Message
            DBConnection.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Throws if TestConnect has not created the connection. If the connection is already open it
    ''' returns True without rebuilding anything, so the commands from the earlier call stay in use.
    ''' </summary>
    Public Shared Function ConnectTo() As Boolean
        If DBConnection Is Nothing Then Throw New ApplicationException("Connection Not Tested")
        If DBConnection.State = ConnectionState.Open Then Return True

        Try
            DBConnection.Open()

            cmdResolveFolderKey = New SqlCommand(CONST_ResolveFolderKey, DBConnection)
            ' Every command gets its parameters here, once; later calls only assign values. The
            ' sizes cap the text sent, such as 1000 characters for a folder path.
            DataAccessLayerBase.AddParameterToCmd(cmdResolveFolderKey, "@pv", SqlDbType.VarChar, "", Nothing).Size = 1000

            cmdResolveFileKey = New SqlCommand(CONST_ResolveFileKey, DBConnection)
            DataAccessLayerBase.AddParameterToCmd(cmdResolveFileKey, "@pFolderKey", SqlDbType.UniqueIdentifier, "", Nothing)
            DataAccessLayerBase.AddParameterToCmd(cmdResolveFileKey, "@pProject", SqlDbType.VarChar, "", Nothing).Size = 32
            DataAccessLayerBase.AddParameterToCmd(cmdResolveFileKey, "@pv", SqlDbType.VarChar, "", Nothing).Size = 1000

            cmdCheckForFile = New SqlCommand(CONST_CheckForFile, DBConnection)
            DataAccessLayerBase.AddParameterToCmd(cmdCheckForFile, "@pDataHash", SqlDbType.VarChar, "", Nothing).Size = 50

            cmdCheckTargetMatch = New SqlCommand(CONST_CheckTargetMatch, DBConnection)
            DataAccessLayerBase.AddParameterToCmd(cmdCheckTargetMatch, "@pDataHash", SqlDbType.VarChar, "", Nothing).Size = 50
            DataAccessLayerBase.AddParameterToCmd(cmdCheckTargetMatch, "@pFolderKey", SqlDbType.UniqueIdentifier, "", Nothing)
            DataAccessLayerBase.AddParameterToCmd(cmdCheckTargetMatch, "@pProject", SqlDbType.VarChar, "", Nothing).Size = 32
            DataAccessLayerBase.AddParameterToCmd(cmdCheckTargetMatch, "@pFileName", SqlDbType.VarChar, "", Nothing).Size = 255

            cmdCreateFolder = New SqlCommand(CONST_CreateFolder, DBConnection)
            SetupCreateCmd(cmdCreateFolder)

            ' The store and attach commands start with empty text; their Setup routines set the
            ' procedure name and command type.
            cmdStoreFile = New SqlCommand(String.Empty, DBConnection)
            SetupStoreCmd(cmdStoreFile)

            cmdAttachFile = New SqlCommand(String.Empty, DBConnection)
            SetupAttachCmd(cmdAttachFile)

        Catch ex As Exception
            ' A failure is only written to the console; the result below still reports whether the
            ' connection ended up open.
            Console.WriteLine("Failed to connect: " & ex.Message)
        End Try

        Return (DBConnection.State = ConnectionState.Open)

    End Function

    ''' <summary>
    ''' Returns an ad hoc command on the shared connection; the caller must have opened it with
    ''' ConnectTo.
    ''' </summary>
    Public Shared Function NewCommand(ByVal tSQL As String) As SqlCommand
        Return New SqlCommand(tSQL, DBConnection)
    End Function

    ''' <summary>
    ''' The large-payload connection is closed and dropped even when the main connection is already
    ''' closed. The command fields are cleared only when the main connection was open, and the
    ''' connection object itself is kept so ConnectTo can reopen it.
    ''' </summary>
    Public Shared Sub Disconnect()
        If DBConnection Is Nothing Then Exit Sub
        If DBHugeConnection IsNot Nothing Then
            If DBHugeConnection.State = ConnectionState.Open Then
                DBHugeConnection.Close()
            End If
            DBHugeConnection = Nothing
        End If

        If DBConnection.State <> ConnectionState.Open Then Exit Sub

        DBConnection.Close()
        cmdResolveFolderKey = Nothing
        cmdResolveFileKey = Nothing
        cmdCheckForFile = Nothing
        cmdCheckTargetMatch = Nothing
        cmdCreateFolder = Nothing
        cmdStoreFile = Nothing
        cmdAttachFile = Nothing

    End Sub

#End Region  'public Direct File Loading Interface


#Region " protected methods "

    Private Shared Sub SetupCreateCmd(ByVal theCmd As SqlCommand)

        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pItemContainerKey", SqlDbType.UniqueIdentifier, "", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pParentKey", SqlDbType.UniqueIdentifier, "", Guid.Empty)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pLabel", SqlDbType.VarChar, "", Nothing).Size = 64
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pCreated", SqlDbType.DateTime, "", Nothing)

    End Sub

    Private Shared Sub SetupAttachCmd(ByVal theCmd As SqlCommand)

        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pToDocKey", SqlDbType.UniqueIdentifier, "", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pFileKey", SqlDbType.UniqueIdentifier, "", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pAttachedDocMaster", SqlDbType.UniqueIdentifier, "", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pLinkedItemKey", SqlDbType.UniqueIdentifier, "", Nothing)

        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pNote", SqlDbType.VarChar, "", Nothing).Size = 4000
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pFromUser", SqlDbType.UniqueIdentifier, "", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pRevID", SqlDbType.Int, "", 0)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pMailRoute", SqlDbType.Char, "", "0").Size = 2

        With theCmd
            .CommandType = CommandType.StoredProcedure
            .CommandText = "dbo.psf_AttachToDocument"
        End With

    End Sub

    Private Shared Sub SetupStoreCmd(ByVal theCmd As SqlCommand)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pDocKey", SqlDbType.UniqueIdentifier, "DocKey", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pRev", SqlDbType.Int, "", 0).Direction = ParameterDirection.InputOutput
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pFromUser", SqlDbType.UniqueIdentifier, "FromUser", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pCatType", SqlDbType.UniqueIdentifier, "CatType", Guid.Empty)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pDocRef", SqlDbType.UniqueIdentifier, "DocReference", Nothing)
        ' contrary to explanation in stored proc, a NULL could be passed, but psr disallows it
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pContainer", SqlDbType.UniqueIdentifier, "ContainerKey", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pSourceContact", SqlDbType.UniqueIdentifier, "SourceContact", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pAltContact", SqlDbType.UniqueIdentifier, "AltFileContact", Guid.Empty)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pFileName", SqlDbType.VarChar, "FileName", Nothing).Size = 255
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pKeyword", SqlDbType.VarChar, "keyword", Nothing).Size = 200
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pSourceDocNo", SqlDbType.VarChar, "SourceDocNo", "").Size = 50
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pSourceRev", SqlDbType.VarChar, "SourceRevision", "").Size = 16
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pSourceBatch", SqlDbType.VarChar, "SourceBatchNo", "").Size = 16
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pProject", SqlDbType.VarChar, "Project", Nothing).Size = 16
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pOther", SqlDbType.VarChar, "Other", Nothing).Size = 200
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pReferenceDate", SqlDbType.DateTime, "ReferenceDate", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pFileType", SqlDbType.VarChar, "FileType", Nothing).Size = 4
        ' Size is left unset so the whole byte array is sent as the image.
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@Image", SqlDbType.VarBinary, "binData", Nothing)
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@DataUploadKey", SqlDbType.VarChar, "BinDataKey", Nothing).Size = 64
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pDataHash", SqlDbType.VarChar, "DataHash", Nothing).Size = 32
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pDataMethod", SqlDbType.Char, "DataMethod", Nothing).Size = 4
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pDataSize", SqlDbType.Int, "BinSize", Nothing).Size = 16
        ' @pAttachNote, @pAttachItem and @pAttachAutoInclude are never assigned in
        ' StoreIntoCatalog, so every store sends these defaults.
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pAttachNote", SqlDbType.VarChar, "AttachNote", "").Size = 2000
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pAttachItem", SqlDbType.UniqueIdentifier, "AttachItem", Convert.DBNull).Size = 32
        DataAccessLayerBase.AddParameterToCmd(theCmd, "@pAttachAutoInclude", SqlDbType.Char, "AttachAutoInclude", False)

        theCmd.CommandType = CommandType.StoredProcedure
        theCmd.CommandText = "[dbo].[psf_StoreFileImage]"
        ' A floor only: StoreIntoCatalog replaces the timeout with one scaled to the payload size.
        theCmd.CommandTimeout = 90
    End Sub

    ''' <summary>
    ''' locate the ItemContainer key for in the bradenex DB repository for the named folder
    ''' </summary>
    ''' <param name="folderName"></param>
    ''' <returns>Guid if found, System.Guid.Empty if not found</returns>
    ''' <remarks></remarks>
    Public Shared Function FolderKey(ByVal folderName As String, ByVal createNewFolder As Boolean) As Guid

        ' Lookups need cmdResolveFolderKey, so ConnectTo must have run first. Only keys found by
        ' the query are cached; a folder created below is looked up again on the next call.
        If FolderKeyStore Is Nothing Then FolderKeyStore = New Dictionary(Of String, Guid)(11)
        If FolderKeyStore.ContainsKey(folderName) Then Return FolderKeyStore.Item(folderName)

        Dim tFolder As Object
        Dim newFolderKey As Guid = Nothing
        cmdResolveFolderKey.Parameters("@pv").Value = folderName
        Try
            tFolder = cmdResolveFolderKey.ExecuteScalar
            ' ExecuteScalar gives Nothing when no row matches, and a DBNull is not a String, so
            ' both cases fall through to creation or Guid.Empty.
            If Not IsNothing(tFolder) AndAlso TypeOf tFolder Is String Then
                newFolderKey = New Guid(CType(tFolder, String))
                'add to stored dictionary so we don't have to look it up again at accelerated cost
                FolderKeyStore.Add(folderName, newFolderKey)
            Else
                If createNewFolder Then
                    ' Returns Guid.Empty when the insert fails, so callers see the same value as
                    ' "not found".
                    newFolderKey = CreateFolder(folderName)
                Else
                    newFolderKey = Guid.Empty
                End If
            End If

        Catch ex As Exception
            Console.WriteLine("Error trying to resolve folder key " + folderName + ", " + ex.Message)
            ' Errors are logged with the folder name and then rethrown to the caller.
            Throw ex
        End Try

        Return newFolderKey

    End Function

    ''' <summary>
    ''' call to get the fileKey for file that already exists in folder
    ''' </summary>
    ''' <param name="folderKey"></param>
    ''' <param name="fileName"></param>
    ''' <returns>guid if the file is already cataloged into the folder</returns>
    ''' <remarks></remarks>
    Public Shared Function FindFileKeyInCatalog(ByVal folderKey As Guid, ByVal fileName As String) As Guid
        ' Passes no project, which is sent as NULL and so matches a file of any project.
        Return FindFileKeyInCatalog(folderKey, fileName, Nothing)
    End Function

    ''' <summary>
    ''' call to get the fileKey for file that already exists in folder
    ''' </summary>
    ''' <param name="folderKey"></param>
    ''' <param name="fileName"></param>
    ''' <returns>guid if the file is already cataloged into the folder</returns>
    ''' <remarks></remarks>
    Public Shared Function FindFileKeyInCatalog(ByVal folderKey As Guid, ByVal fileName As String, ByVal Project As String) As Guid
        ' Returns the key of the first row the query yields for this folder, name and project
        ' filter, or Guid.Empty when there is none.
        Dim tFile As Object
        Dim existingFileKey As New System.Guid
        cmdResolveFileKey.Parameters("@pFolderKey").Value = folderKey
        cmdResolveFileKey.Parameters("@pv").Value = fileName
        If Project IsNot Nothing Then
            cmdResolveFileKey.Parameters("@pProject").Value = Project
        Else
            ' NULL turns off the project filter in CONST_ResolveFileKey; an empty string has the
            ' same effect.
            cmdResolveFileKey.Parameters("@pProject").Value = Convert.DBNull
        End If

        Try
            tFile = cmdResolveFileKey.ExecuteScalar
            If Not IsNothing(tFile) AndAlso TypeOf tFile Is String Then
                existingFileKey = New System.Guid(CType(tFile, String))
            Else
                existingFileKey = Guid.Empty
            End If
        Catch ex As Exception
            Console.WriteLine("Error trying to resolve file key " + folderKey.ToString + "\" + fileName + ", " + ex.Message)
            Throw
        End Try

        Return existingFileKey

    End Function

    ''' <summary>
    ''' creates a new folder in the bradenex repository
    ''' </summary>
    ''' <param name="folderName">fully qualified name of new folder</param>
    ''' <returns>Guid of new folder</returns>
    ''' <remarks></remarks>
    Private Shared Function CreateFolder(ByVal folderName As String) As Guid

        Dim parentFolderName As String = folderName.Substring(0, folderName.LastIndexOf("/"))
        Dim newFolderName As String = folderName.Substring(folderName.LastIndexOf("/") + 1, folderName.Length - folderName.LastIndexOf("/") - 1)
        Dim newFolderKey As System.Guid = System.Guid.NewGuid
        Dim parentKey As System.Guid
        Dim tParentKey As Object
        Dim bolCreated As Boolean = False

        ' A parent of zero or one character after trimming, as for "/Docs" where the parent is "",
        ' is placed under the root catalog folder instead of being looked up.
        If parentFolderName.Trim().Length > 1 Then
            cmdResolveFolderKey.Parameters("@pv").Value = parentFolderName
            tParentKey = cmdResolveFolderKey.ExecuteScalar
        Else
            tParentKey = sfDocTypeIdentifiers.RootCatalogFolderKey.ToString
        End If

        ' A parent that cannot be resolved throws ArgumentException rather than creating a folder.
        If Not IsNothing(tParentKey) Then
            parentKey = New System.Guid(DirectCast(tParentKey, String))
            cmdCreateFolder.Parameters("@pItemContainerKey").Value = newFolderKey
            cmdCreateFolder.Parameters("@pParentKey").Value = parentKey
            cmdCreateFolder.Parameters("@pLabel").Value = newFolderName
            cmdCreateFolder.Parameters("@pCreated").Value = DateTime.Now
            Try
                ' The transaction is started on the shared connection and cleared in Finally,
                ' since a connection holds only one open transaction at a time for the other
                ' commands.
                cmdCreateFolder.Transaction = cmdCreateFolder.Connection.BeginTransaction
                cmdCreateFolder.ExecuteNonQuery()
                cmdCreateFolder.Transaction.Commit()
                bolCreated = True
                Console.WriteLine("Created folder: " + folderName)

            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                ' Errors here are printed and rolled back, not rethrown; the method then returns
                ' an empty Guid.
                If cmdCreateFolder.Transaction IsNot Nothing Then cmdCreateFolder.Transaction.Rollback()
            Finally
                cmdCreateFolder.Transaction = Nothing
            End Try

        Else
            Throw New ArgumentException("could not determine parent or parent does not exist for: " + folderName)
        End If
        If bolCreated Then
            Return newFolderKey
        Else
            Return Nothing
        End If
    End Function
#End Region  ' protected methods

    ''' <summary>
    ''' Throws when the source file is missing. A match on name, project, hash and folder is skipped
    ''' with a console message; otherwise the file is stored with the sender as the source contact
    ''' and the file's last write time as its reference date.
    ''' </summary>
    Public Shared Sub StoreLocalFile(ByVal targetFolderName As String, ByVal sourceFileName As String, ByVal fileProject As String, ByVal fromUser As Guid, ByVal fileKeywords As String)
        If Not System.IO.File.Exists(sourceFileName) Then
            Throw New ArgumentException("File does not exist: " + sourceFileName)
        End If

        Dim bData As Byte()
        Dim fileHash As String
        Dim sourceInfo As New System.IO.FileInfo(sourceFileName)
        bData = UtilityToolkit.IO.FileToByteArray(sourceFileName)
        fileHash = HashForFileData(bData)
        ' With creation off, a missing folder gives Guid.Empty. The duplicate check and
        ' StoreIntoCatalog then both send NULL as the container.
        Dim targetFolderKey As Guid = FolderKey(targetFolderName, False)

        If IsTargetAlreadyCataloged(sourceInfo.Name, fileProject, fileHash, targetFolderKey) Then
            Console.WriteLine("Already cataloged: " + sourceFileName)
            Return
        End If

        ' The full path is passed; StoreIntoCatalog reduces it to the bare file name before
        ' storing and searching.
        If StoreIntoCatalog(sourceFileName, bData, fileHash, fromUser, Guid.Empty, Guid.Empty, targetFolderKey, fromUser, Guid.Empty, sourceInfo.LastWriteTime, fileProject, fileKeywords, String.Empty, String.Empty, String.Empty, String.Empty) Then
            Console.WriteLine("Stored : " + sourceFileName)
        End If
    End Sub

''' <summary>
''' Removes hyphens from the toolkit's hash text, so values match the DataHash strings stored by
''' this class; the stream and file overloads below produce the same form.
''' </summary>
Public Shared Function HashForFileData(byval bData as Byte()) As String
    Return UtilityToolkit.IO.HashForBuffer(bData).Replace("-", String.Empty)
End Function

Public Shared Function HashForFileData(byval forStream as System.IO.Stream) As String
    return UtilityToolkit.IO.HashForStream(forStream).Replace("-",string.Empty)
End Function

    Public Shared Function HashForFile(fn as String) As String
        return UtilityToolkit.IO.HashForFile(fn).Replace("-", string.Empty)
    End Function

    ''' <summary>
    ''' Read after StoreIntoCatalog: the stored key on success, Guid.Empty after a failure.
    ''' </summary>
    Public Shared ReadOnly Property LastStoredCatalogKey() As Guid
        Get
            Return b_lastCatalogKey
        End Get
    End Property

    ''' <summary>
    ''' True only when the last store succeeded and its follow-up attachment also succeeded.
    ''' </summary>
    Public Shared ReadOnly Property LastStoredAlsoAttached() As Boolean
        Get
            Return b_LastCatalogAlsoAttached
        End Get
    End Property
    ''' <summary>
    ''' Delegates to FileLoader.NullGuid; the store and check methods treat it, like Guid.Empty, as
    ''' "no value" for several keys.
    ''' </summary>
    Public Shared ReadOnly Property NullGuid As Guid
        Get
            Return FileLoader.NullGuid
        End Get

    End Property

    Public Shared Function StoreIntoCatalog(ByVal sourceFileName As String, ByVal bData As Byte(), ByVal fileHash As String, ByVal fromUser As Guid, ByVal catType As Guid, ByVal docRef As Guid, ByVal folderContainer As Guid, ByVal sourceContact As Guid, ByVal altContact As Guid, ByVal referenceDate As DateTime, ByVal fileProject As String, ByVal fileKeywords As String, ByVal otherKeywords As String, ByVal sourceDocNo As String, ByVal sourceRevNo As String, ByVal sourceBatchNo As String) As Boolean
        Dim fileType As String = UtilityToolkit.Strings.JustExt(sourceFileName)
        If fileType.Length > 0 And fileType.StartsWith(".") Then
            fileType = fileType.Substring(1)
        End If
        If fileType.Length > 3 AndAlso fileType.ToLower() = "html" Then
            fileType = "htm"
        End If

        Return StoreIntoCatalog(sourceFileName, fileType, bData, "BIN", bData.Length, fileHash, fromUser, catType, docRef, folderContainer, sourceContact, altContact, Guid.Empty, Guid.Empty, String.Empty, referenceDate, fileProject, fileKeywords, otherKeywords, sourceDocNo, sourceRevNo, sourceBatchNo)
    End Function

    ''' <summary>
    ''' Stores one file in a transaction and returns whether the store committed. It reuses the key
    ''' of a file with the same name, folder and project, so a repeat store targets that entry
    ''' rather than adding a new one.
    ''' </summary>
    Friend Shared Function StoreIntoCatalog(ByVal sourceFileName As String, ByVal fileType As String, ByVal bData As Byte(), ByVal DataMethod As String, ByVal RawSize As Integer, ByVal fileHash As String, ByVal fromUser As Guid, ByVal catType As Guid, ByVal docRef As Guid, ByVal folderContainer As Guid, ByVal sourceContact As Guid, ByVal altContact As Guid, ByVal attDocMasterKey As Guid, ByVal attDocItemKey As Guid, ByVal DocAttachmentMode As String, ByVal referenceDate As DateTime, ByVal fileProject As String, ByVal fileKeywords As String, ByVal otherKeywords As String, ByVal sourceDocNo As String, ByVal sourceRevNo As String, ByVal sourceBatchNo As String) As Boolean
        Dim stored As Boolean = False
        Dim usingHugeConnection As Boolean = False
        Dim fileKey As Guid = Guid.NewGuid
        b_LastCatalogAlsoAttached = False
        Dim existingFileKey As Guid

        ' Payloads of 102,400,000 bytes or more move the store command to the large-payload
        ' connection; Finally moves it back to DBConnection.
        If bData.Length >= 102400000 Then
            If DBHugeConnection Is Nothing Then
                Dim hugeConnectionString As String = cmdStoreFile.Connection.ConnectionString
                hugeConnectionString = UtilityToolkit.Strings.SetValueItem(hugeConnectionString, "Packet Size", "4096")
                DBHugeConnection = New SqlConnection(hugeConnectionString)
                DBHugeConnection.Open()
            End If
            cmdStoreFile.Connection = DBHugeConnection
            usingHugeConnection = True
        End If

        If fileHash Is Nothing Then
            ' A missing hash is only computed for "BIN" data, because other methods send bytes
            ' that are not the raw file, so hashing them would not give the file's hash.
            If Not DataMethod.StartsWith("BIN", StringComparison.CurrentCultureIgnoreCase) Then
                Throw New ArgumentException("fileHash must be supplied if data method is not binary")
            End If
            fileHash = HashForFileData(bData)
        End If

        cmdStoreFile.Parameters("@pFileName").Value = UtilityToolkit.Strings.JustFName(sourceFileName)
        cmdStoreFile.Parameters("@pFileType").Value = fileType

        ' Uses the bare file name and the same project as the store; an empty folderContainer is
        ' passed through unchanged, unlike @pContainer below.
        existingFileKey = FindFileKeyInCatalog(folderContainer, UtilityToolkit.Strings.JustFName(sourceFileName), fileProject)
        If Not existingFileKey.Equals(Guid.Empty) Then
            fileKey = existingFileKey
        End If

        cmdStoreFile.Parameters("@pDocKey").Value = fileKey
        cmdStoreFile.Parameters("@pRev").Value = 0
        cmdStoreFile.Parameters("@pFromUser").Value = fromUser
        cmdStoreFile.Parameters("@pCatType").Value = catType
        ' Only NullGuid becomes NULL here; Guid.Empty is sent as a key. @pCatType is sent as given
        ' in all cases.
        cmdStoreFile.Parameters("@pDocRef").Value = IIf(docRef.Equals(NullGuid), Convert.DBNull, docRef)
        cmdStoreFile.Parameters("@pContainer").Value = IIf(folderContainer.Equals(Guid.Empty) OrElse folderContainer.Equals(NullGuid), Convert.DBNull, folderContainer)
        cmdStoreFile.Parameters("@pSourceContact").Value = IIf(sourceContact.Equals(Guid.Empty) OrElse sourceContact.Equals(NullGuid), Convert.DBNull, sourceContact)
        cmdStoreFile.Parameters("@pAltContact").Value = IIf(altContact.Equals(Guid.Empty) OrElse altContact.Equals(NullGuid), Convert.DBNull, altContact)
        cmdStoreFile.Parameters("@pKeyword").Value = fileKeywords
        cmdStoreFile.Parameters("@pOther").Value = otherKeywords
        cmdStoreFile.Parameters("@pProject").Value = IIf(fileProject Is Nothing OrElse Convert.IsDBNull(fileProject), Convert.DBNull, fileProject)
        cmdStoreFile.Parameters("@pReferenceDate").Value = referenceDate
        cmdStoreFile.Parameters("@Image").Value = bData
        cmdStoreFile.Parameters("@DataUploadKey").Value = Convert.DBNull
        cmdStoreFile.Parameters("@pDataHash").Value = fileHash
        cmdStoreFile.Parameters("@pDataMethod").Value = DataMethod
        cmdStoreFile.Parameters("@pDataSize").Value = RawSize
        cmdStoreFile.Parameters("@pSourceDocNo").Value = sourceDocNo
        cmdStoreFile.Parameters("@pSourceRev").Value = sourceRevNo
        cmdStoreFile.Parameters("@pSourceBatch").Value = sourceBatchNo

        Try
            cmdStoreFile.Transaction = cmdStoreFile.Connection.BeginTransaction
            ' Adds one second per 30 KB to a 90-second base using integer division: 3,072,000
            ' bytes is 3000 KB, giving 90 + 100 = 190 seconds.
            cmdStoreFile.CommandTimeout = 90 + bData.Length \ 1024 \ 30
            cmdStoreFile.ExecuteNonQuery()
            cmdStoreFile.Transaction.Commit()
            stored = True
            b_lastCatalogKey = fileKey
            ' Attachment runs after the commit, so a failed attach does not undo the store; the
            ' outcome is reported through LastStoredAlsoAttached.
            If Not attDocMasterKey.Equals(Guid.Empty) Then
                b_LastCatalogAlsoAttached = AttachToDocument(attDocMasterKey, b_lastCatalogKey, Guid.Empty, attDocItemKey, fromUser, String.Empty, 0, DocAttachmentMode)
            End If
        Catch ex As Exception
            stored = False
            b_lastCatalogKey = Guid.Empty
            _lastError = ex.ToString
            ' The error text goes to LastError and the last key is cleared; the method returns
            ' False rather than throwing.
            If cmdStoreFile.Transaction IsNot Nothing Then cmdStoreFile.Transaction.Rollback()
        Finally
            cmdStoreFile.Transaction = Nothing
            If usingHugeConnection Then
                cmdStoreFile.Connection = DBConnection
            End If
        End Try

        Return stored
    End Function

    ''' <summary>
    ''' Attaches exactly one of a stored file or another document to targetDocKey. Passing both, or
    ''' neither, throws ArgumentException before any database call; database errors are caught and
    ''' reported as False with LastError set.
    ''' </summary>
    Public Shared Function AttachToDocument(ByVal targetDocKey As Guid, ByVal fileKey As Guid, ByVal otherDocKey As Guid, ByVal itemKey As Guid, ByVal fromUser As Guid, ByVal note As String, ByVal fileRevId As Integer, ByVal includeFlag As String) As Boolean
        Dim attached As Boolean = False

        cmdAttachFile.Parameters("@pToDocKey").Value = targetDocKey
        If Not fileKey.Equals(Guid.Empty) Then
            If Not otherDocKey.Equals(Guid.Empty) Then
                Throw New ArgumentException("You cannot specify a file and document on the same attach")
            End If
            cmdAttachFile.Parameters("@pFileKey").Value = fileKey
            cmdAttachFile.Parameters("@pAttachedDocMaster").Value = Convert.DBNull
        Else
            If otherDocKey.Equals(Guid.Empty) Then
                Throw New ArgumentException("You must specify either a file or a document to be attached")
            End If
            cmdAttachFile.Parameters("@pFileKey").Value = Convert.DBNull
            cmdAttachFile.Parameters("@pAttachedDocMaster").Value = otherDocKey
        End If

        ' An empty item key is sent as NULL, leaving the attachment unlinked to any item.
        If Not itemKey.Equals(Guid.Empty) Then
            cmdAttachFile.Parameters("@pLinkedItemKey").Value = itemKey
        Else
            cmdAttachFile.Parameters("@pLinkedItemKey").Value = Convert.DBNull
        End If

        cmdAttachFile.Parameters("@pRevID").Value = fileRevId
        cmdAttachFile.Parameters("@pMailRoute").Value = includeFlag
        cmdAttachFile.Parameters("@pFromUser").Value = fromUser
        cmdAttachFile.Parameters("@pNote").Value = note

        Try
            cmdAttachFile.Transaction = cmdAttachFile.Connection.BeginTransaction
            ' Fixed 44-second timeout, independent of the file size.
            cmdAttachFile.CommandTimeout = 44
            cmdAttachFile.ExecuteNonQuery()
            cmdAttachFile.Transaction.Commit()
            attached = True
        Catch ex As Exception
            attached = False
            _lastError = ex.ToString
            If cmdAttachFile.Transaction IsNot Nothing Then cmdAttachFile.Transaction.Rollback()
        Finally
            cmdAttachFile.Transaction = Nothing
        End Try

        Return attached
    End Function

    ''' <summary>
    ''' Checks whether any catalog row has this hash, regardless of file name, folder or project.
    ''' </summary>
    Public Shared Function IsFileAlreadyCataloged(ByVal fileHash As String) As Boolean
        cmdCheckForFile.Parameters("@pDataHash").Value = fileHash
        Return CInt(cmdCheckForFile.ExecuteScalar) > 0
    End Function

    ''' <summary>
    ''' A Nothing project is sent as an empty string, so it matches rows whose project is NULL or
    ''' empty. An empty or null folder key is sent as NULL, which matches only uncontained rows, as
    ''' CONST_CheckTargetMatch describes.
    ''' </summary>
    Public Shared Function IsTargetAlreadyCataloged(ByVal fn As String, ByVal project As String, ByVal fileHash As String, ByVal folderKey As Guid) As Boolean
        cmdCheckTargetMatch.Parameters("@pFileName").Value = fn
        cmdCheckTargetMatch.Parameters("@pProject").Value = IIf(project Is Nothing, String.Empty, project)
        cmdCheckTargetMatch.Parameters("@pFolderKey").Value = IIf(folderKey.Equals(Guid.Empty) OrElse folderKey.Equals(NullGuid), Convert.DBNull, folderKey)
        cmdCheckTargetMatch.Parameters("@pDataHash").Value = fileHash
        Return CInt(cmdCheckTargetMatch.ExecuteScalar) > 0
    End Function

End Class

End Namespace
