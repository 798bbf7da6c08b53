Option Explicit On
Option Strict On

Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports UtilityToolkit
Imports System.IO

Namespace Global.Bradenex.DashboardRemoteInterface

''' <summary>
''' Defines a static class containing methods for uploading or checking in files to a Bradenex.Delphi site
''' from a class library DLL.
''' </summary>
''' <remarks>
''' To setup the library for uploading:
''' <list type="number">
''' <item>SetupEngine must be called with a settings block that defines target web site and certain operating options</item>
''' <item>StoreIntoCatalog is used to add new files</item>
''' <item>CheckInFile is used to store updates made to file images already in the catalog</item>
''' </list>
''' </remarks>
Public NotInheritable Class FileLoader

#Region "Class data"
	''' <summary>
	''' The current active UploadControl (now part of the DLL state because of StartUploadFile)
	''' </summary>
	Private Shared UploadControl As UploadControlSettingsBlock
	''' <summary>
	''' A stack of prior UploadControl objects when SetupEngine pushed a new one
	''' </summary>
	Private Shared PriorUploadControlers As Stack(Of UploadControlSettingsBlock) = New Stack(Of UploadControlSettingsBlock)

#End Region

#Region "Engine setup and control"

	''' <summary>
	''' A Guid value which is expected not to be used however, to be used to specify a Guid value that will not be generated.
	''' Parameters that expect a Guid value can use the use value to specify that they should not be used
	''' </summary>
	''' <value>A Guid value derived from the character string 'FFFFFFFF-FFFF-0000-FFFF-FFFFFFFFFF11'</value>
	''' <remarks>The value of this parameter corresponds to the value of the same name </remarks>
	Public Shared ReadOnly Property NullGuid() As Guid
		Get
			' Sentinel that callers pass to mean "leave unset". It is distinct from Guid.Empty,
			' which some parameters treat as a real value.
			Return New System.Guid("FFFFFFFF-FFFF-0000-FFFF-FFFFFFFFFF11")
		End Get
	End Property

	Public Enum RouteMethod
		''' <summary>Do not automatically route files after upload</summary>
		Disabled = 0
		''' <summary>After upload, route each file in the session independently</summary>
		Individual = 1
		''' <summary>After upload, route all uploaded files together</summary>
		Together = 2
	End Enum

	''' <summary>
	''' Allocate space for a data block which specifies the site and communication
	''' options for uploading or checking in files
	''' </summary>
	''' <param name="forWS">Specifies the Bradenex Web Service to use for server communication</param>
	''' <param name="connectionInfo">Specifies the Direct Upload Connection string, or NULL if no SQL connect is to be used</param>
	''' <returns>Newly allocation block</returns>
	Public Shared Function UploadControlFactory(ByVal forWS As sfData, ByVal connectionInfo As String) As UploadControlSettingsBlock

		' Reuses the current block, or else the most recent prior one, when it targets the same
		' site URL (compared without case). A clone keeps the existing connection string, so a
		' different connectionInfo passed here is ignored in that case.
		Dim useSettings As UploadControlSettingsBlock = UploadControl
		If useSettings Is Nothing AndAlso PriorUploadControlers.Count > 0 Then useSettings = PriorUploadControlers.Peek()
		If Not useSettings Is Nothing AndAlso String.Compare(useSettings.ForSiteAt(), forWS.Url.ToString, True) = 0 Then
			' A new block is built only when a connection string is requested and the matching
			' block has none.
			If connectionInfo Is Nothing OrElse useSettings.ConnectionInfo().Length > 0 Then
				Return useSettings.Clone(forWS)
			End If
		End If

		Return New UploadControlSettingsBlock(forWS, connectionInfo)

	End Function

	''' <summary>
	''' Reset state information to allow start of a new upload session
	''' </summary>
	''' <remarks>
	''' When the current upload finishes, complete the next phase of an upload by releasing state data
	''' and resetting internal settings which would not be approporistate to use for a subsequent upload session.
	''' </remarks>
	Public Shared Sub ResetUploadEngine()

		' Clear drops the web service and handlers, but the site URL stays, so
		' UploadControlFactory can still match and clone this block.
		If Not UploadControl Is Nothing Then
			UploadControl.Clear()
			If PriorUploadControlers.Count > 1 Then
				' With more than one prior block the top is removed. With exactly one it is reused
				' but stays on the stack.
				UploadControl = PriorUploadControlers.Pop()
			ElseIf PriorUploadControlers.Count = 1 Then
				UploadControl = PriorUploadControlers.Peek()
			Else
				' With no prior blocks, the cleared block is stacked and the engine is left unset,
				' so SetupEngine must be called before the next upload.
				PriorUploadControlers.Push(UploadControl)
				UploadControl = Nothing
			End If
		End If

	End Sub

	''' <summary>
	''' Initialize the engine used to determine how files should be uploaded
	''' </summary>
	''' <param name="usingSettings">Uploade settings used to control upload activity</param>
	''' <remarks>
	''' Before using the StoreIntoCatalog or CheckInFIle calls to carry out an actual
	''' file upload or check-in, call SetupEngine() to specify the sfData Web Service
	''' used for file transfer.  In addition, optionally provide a connection string 
	''' to be used to transfer file data using a direct SQL connection, rather than though 
	''' the Web Servcie interface.
	''' </remarks>
	Public Shared Sub SetupEngine(ByVal usingSettings As UploadControlSettingsBlock)

		' Passing the current block again does not push it a second time.
		If Not UploadControl Is Nothing AndAlso UploadControl IsNot usingSettings Then
			PriorUploadControlers.Push(UploadControl)
		End If
		UploadControl = usingSettings
		' ResetEngine replaces the routing dataset, so routing that is still pending in this block
		' is discarded.
		UploadControl.ResetEngine()

	End Sub


	''' <summary>
	''' TraceMsg, StatusMsg and ProgressChange read UploadControl, so they need SetupEngine to have
	''' been called first.
	''' </summary>
	Private Shared Sub TraceMsg(ByVal msg As String)
		If Not UploadControl.b_TraceMsgHandler Is Nothing Then
			UploadControl.b_TraceMsgHandler(msg)
		Else
			Trace.WriteLine(String.Format("{0}: {1}", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), msg))
		End If
	End Sub

	Private Shared Sub StatusMsg(ByVal msg As String)
		If Not UploadControl.b_StatusMsgHandler Is Nothing Then
			UploadControl.b_StatusMsgHandler(msg)
		Else
			Trace.WriteLine(String.Format("{0}: {1}", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), msg))
		End If
	End Sub

	Private Shared Sub ProgressChange(ByVal pct As Double)
		If Not UploadControl.b_ProgressMsgHandler Is Nothing Then
			UploadControl.b_ProgressMsgHandler(pct)
		Else
			Trace.WriteLine(String.Format("{0}: Progress {1:P2}", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), pct))
		End If
	End Sub

	''' <summary>
	''' Saves the bin data block provided in the passed FileImageRow into the next available file revision
	''' </summary>
	''' <param name="FileKey">Specifies the file/image number to be used for the new file.</param>
	''' <param name="sourceFileName">Designates the original name for this file; if called with a mmdb file or directory object, this name may be modfied to reflect the imbedded file. Do not specify Nothing</param>
	''' <param name="bData">The actual data to be saved as binData; if large, the call will use session IO to first upload the file</param>
	''' <param name="fromUser">Identifies the current user account key; may not be NULL</param>
	''' <param name="catType">Specifies the optional cataloging type to be assigned to the new file, or NULL to leave uncategorized</param>
	''' <param name="docRef">Specifies the optional model number or catalog reference for the file being checked in, or NULL to leave uncategorized</param>
	''' <param name="folderContainer">If specified (not Guid.Empty or NULL) specifies the containing folder to which the file should be added.</param>
	''' <param name="sourceContact">Specifies the optional Contact information corresponding to the source of the file</param>
	''' <param name="altContact">Specifies the optional alternate file contact corresponding to the source of the file</param>
	''' <param name="attDocMasterKey">Specifies the optional document corresponding to an attachment (new file is considered a file attachment)</param>
	''' <param name="attDocItemKey">Specifies the optional document item corresponding to an attachment (new file is considered a file attachment)</param>
	''' <param name="attNote">If the file is being stored as an attachment, forms the note string assigned when cataloging. For object files, this may reference the object name.</param>
	''' <param name="referenceDate">Specifes the date for this file which is not to be confused with the date the work on the file was started</param>
	''' <param name="fileProject">Specifies the Project to which this file should be associated</param>
	''' <param name="fileKeywords">Specifies keywords associated with this file</param>
	''' <param name="otherKeywords">Specifies other (Purpose is unknown) keywords associated with this file</param>
	''' <param name="sourceDocNo">Specifies a Document Number assigned to the file by the user (i.e. not assigned by Bradenex.Delphi)</param>
	''' <param name="sourceRevNo">Specifies the Revision Level assigned to the file by the source</param>
	''' <param name="sourceBatchNo">Specifies the Batch Number assigned to the file by the source</param>
	''' <returns>True if the filing operation was successful</returns>
	''' <remarks>When returning from this call, bData will be updated to return the final data (if passing a directory object, autocat may change the composition of thee object document)</remarks>
	''' <seealso cref="CheckInFile(PMDATA, Stream)">CheckInFile</seealso>
	Public Overloads Shared Function StoreIntoCatalog(ByRef FileKey As System.Guid, ByVal sourceFileName As String, _
		ByVal bData() As Byte, ByVal fileHash As String, _
		ByVal fromUser As Guid, ByVal catType As Guid, ByVal docRef As Guid, ByVal folderContainer As Guid, _
		ByVal sourceContact As Guid, ByVal altContact As Guid, _
		ByVal attDocMasterKey As Guid, ByVal attDocItemKey As Guid, ByVal attNote As String, _
		ByVal referenceDate As Date, ByVal fileProject As String, ByVal fileKeywords As String, ByVal otherKeywords As String, _
		ByVal sourceDocNo As String, ByVal sourceRevNo As String, ByVal sourceBatchNo As String) As Boolean

		Dim dataStream As MemoryStream = New MemoryStream(bData)

		Return StoreIntoCatalog(FileKey, sourceFileName, _
		  dataStream, fileHash, _
		  fromUser, catType, docRef, folderContainer, _
		  sourceContact, altContact, _
		  attDocMasterKey, attDocItemKey, attNote, ControlChars.NullChar, referenceDate, _
		  fileProject, fileKeywords, otherKeywords, sourceDocNo, sourceRevNo, sourceBatchNo)


	End Function

	''' <summary>
	''' Saves the file data provided by reading the passed data stream to the file catalog with the associated referenceinformation
	''' </summary>
	''' <param name="FileKey">Specifies the file/image number to be used for the new file.</param>
	''' <param name="sourceFileName">Designates the original name for this file; if called with a mmdb file or directory object, this name may be modfied to reflect the imbedded file. Do not specify Nothing</param>
	''' <param name="dataStream">Specifies a Stream object which holds the actual data to be saved as binData; if large, the call will use session IO to first upload the file</param>
	''' <param name="fromUser">Identifies the current user account key; may not be NULL</param>
	''' <param name="catType">Specifies the optional cataloging type to be assigned to the new file, or NULL to leave uncategorized</param>
	''' <param name="docRef">Specifies the optional model number or catalog reference for the file being checked in, or NULL to leave uncategorized</param>
	''' <param name="folderContainer">If specified (not Guid.Empty) specifies the containing folder to which the file should be added; must not be NULL.</param>
	''' <param name="sourceContact">Specifies the optional Contact information corresponding to the source of the file</param>
	''' <param name="altContact">Specifies the optional alternate file contact corresponding to the source of the file</param>
	''' <param name="attDocMasterKey">Specifies the optional document corresponding to an attachment (new file is considered a file attachment)</param>
	''' <param name="attDocItemKey">Specifies the optional document item corresponding to an attachment (new file is considered a file attachment)</param>
	''' <param name="attNote">If the file is being stored as an attachment, forms the note string assigned when cataloging. For object files, this may reference the object name.</param>
	''' <param name="referenceDate">Specifes the date for this file which is not to be confused with the date the work on the file was started</param>
	''' <param name="attIncludeMode">Specifies the include mode to be used for attachments; see FileImage.IncludeFlag</param>
	''' <param name="fileProject">Specifies the Project to which this file should be associated</param>
	''' <param name="fileKeywords">Specifies keywords associated with this file</param>
	''' <param name="otherKeywords">Specifies other (Purpose is unknown) keywords associated with this file</param>
	''' <param name="sourceDocNo">Specifies a Document Number assigned to the file by the user (i.e. not assigned by Bradenex.Delphi)</param>
	''' <param name="sourceRevNo">Specifies the Revision Level assigned to the file by the source</param>
	''' <param name="sourceBatchNo">Specifies the Batch Number assigned to the file by the source</param>
	''' <returns>True if the filing operation was successful</returns>
	''' <remarks>When returning from this call, dataStream will b e set to hold the actual data sent (if passing a directory object, autocat may change the composition of thee object document)</remarks>
	''' <seealso cref="CheckInFile(PMDATA, Stream)">CheckInFile</seealso>
	Public Overloads Shared Function StoreIntoCatalog(ByRef FileKey As System.Guid, ByVal sourceFileName As String, _
	 ByVal dataStream As Stream, ByVal fileHash As String, _
	 ByVal fromUser As Guid, ByVal catType As Guid, ByVal docRef As Guid, ByVal folderContainer As Guid, _
	 ByVal sourceContact As Guid, ByVal altContact As Guid, _
	 ByVal attDocMasterKey As Guid, ByVal attDocItemKey As Guid, ByVal attNote As String, ByVal attIncludeMode As Char, _
	 ByVal referenceDate As Date, ByVal fileProject As String, ByVal fileKeywords As String, ByVal otherKeywords As String, _
	 ByVal sourceDocNo As String, ByVal sourceRevNo As String, ByVal sourceBatchNo As String) As Boolean

		Dim fileType As String
		Dim stored As Boolean = False
		Dim dataLength As Long
		Dim dataSizeK As Integer
		Dim FinalSize As Long
		Dim mailIncludeFlag As String = String.Empty

		' FileKey is ByRef, so a generated key is returned to the caller.
		If FileKey.Equals(Guid.Empty) Then FileKey = Guid.NewGuid()
		dataLength = dataStream.Length
		' Integer division rounds down, so 1,048,575 bytes counts as 1023 KB against the site
		' limit.
		dataSizeK = CType(dataLength \ 1024, Integer)
		If dataSizeK > UploadControl.TargetWS.MaxUploadableFileSizeKB Then
			Throw New ArgumentException(String.Format("File too large: the file is larger than the maximum size ({0:F0}MB) allowed by this site's configuration", UploadControl.TargetWS.MaxUploadableFileSizeKB / 1024))
		End If

		If fileHash Is Nothing Then
			' Hashing reads the stream to the end, so the position must be reset before it is read
			' again.
			fileHash = DirectFileLoader.HashForFileData(dataStream)
			dataStream.Position = 0
		End If

		Try
			' A path is stripped only when a separator appears after the first character; a name
			' starting with a separator is left as is.
			If sourceFileName.IndexOf("/") > 0 OrElse sourceFileName.IndexOf("\") > 0 Then
				If sourceFileName.IndexOf("\") > 0 Then sourceFileName = sourceFileName.Replace("\", "/")
				If sourceFileName.IndexOf(":") > 0 Then sourceFileName = sourceFileName.Replace(":", "-")
				sourceFileName = Path.GetFileName(sourceFileName)
			End If
		Catch ex As Exception
			TraceMsg("Could not isolate fn.ext from " & sourceFileName & ", Err=" & ex.Message)
		End Try

		sourceFileName = UtilityToolkit.Strings.SafeFName(sourceFileName, "-", False)
		fileType = FileTypeFromName(sourceFileName)

		' Compress the data (as needed) and determine the final data method and size (as known now)
		Dim OCRText As String = UploadControl.GetOCRText(FileKey)
		Dim finalDataMethod As String = "BIN"
		Dim finalData As Stream

		' The returned stream may replace dataStream, which may already be closed, so only
		' finalData is used after this. OCRText is passed ByRef and may be replaced with eml
		' message text.
		finalData = DetermineDataCompressionMode(fileType, dataLength, dataStream, OCRText, finalDataMethod, FinalSize)

		If Not attDocMasterKey.Equals(System.Guid.Empty) Then
			' A null char, which the byte-array overload passes, or "?" lets the server pick the
			' include flag from type, category and size.
			If attIncludeMode = Nothing OrElse attIncludeMode = "?"c Then
				mailIncludeFlag = CStr(UploadControl.TargetWS.GetMailIncludeFlagForFileType(fileType, catType.ToString(), dataSizeK))
			Else
				mailIncludeFlag = CStr(attIncludeMode)
			End If
		End If

		Dim dsFileData As PMData = New PMData
		Dim fidata As PMData.FileImageRow

		'' Fill in a data definition for the file and store the file
		fidata = dsFileData.FileImage.NewFileImageRow
		UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(fidata, dsFileData.FileImage)
		With fidata
			.DocKey = FileKey
			.RevID = 0
			.ApprRevID = 0
			.LastRevID = 0
			.FromUser = fromUser
			.DataMethod = finalDataMethod
			.DataHash = fileHash
			.binSize = CType(dataLength, Integer)

			' Nullable references are cleared first and set only when the caller did not pass
			' NullGuid. Guid.Empty is stored as a value for every one of them except
			' folderContainer.
			.SetbinDataNull()
			.SetBinDataKeyNull()
			.SetCatTypeNull()
			.SetDocReferenceNull()
			.SetSourceContactNull()
			.SetAltFileContactNull()
			.SetContainerKeyNull()

			If Not catType.Equals(NullGuid) Then .CatType = catType
			If Not docRef.Equals(NullGuid) Then .DocReference = docRef
			If Not folderContainer.Equals(NullGuid) AndAlso Not folderContainer.Equals(Guid.Empty) Then .ContainerKey = folderContainer
			If Not sourceContact.Equals(NullGuid) Then .SourceContact = sourceContact
			If Not altContact.Equals(NullGuid) Then .AltFileContact = altContact

			.FileName = sourceFileName
			.keyword = fileKeywords
			.SourceDocNo = sourceDocNo
			.SourceRevision = sourceRevNo
			.SourceBatchNo = sourceBatchNo
			.Other = otherKeywords
			.ReferenceDate = referenceDate

			.SetProjectNull()
			If Not fileProject Is Nothing Then
				Dim cleanProject As String = fileProject
				cleanProject = UtilityToolkit.Strings.RemoveMask(cleanProject, UploadControl.ProjectFlexMask())
				.Project = cleanProject
				fileProject = cleanProject
			End If
			.FileType = fileType

			' AttachItem always ends up non-null, and is Guid.Empty when the file is not an
			' attachment.
			.SetDocMasterKeyNull()
			.SetAttachItemNull()
			.AttachItem = Guid.Empty
			If Not attDocMasterKey.Equals(Guid.Empty) AndAlso Not attDocMasterKey.Equals(NullGuid) Then
				.DocMasterKey = attDocMasterKey
				If Not attNote Is Nothing Then .AttachNote = attNote
				If Not attDocItemKey.Equals(NullGuid) Then .AttachItem = attDocItemKey
			Else
				.AttachItem = Guid.Empty
			End If
			' Only the first character of the include flag is stored.
			If mailIncludeFlag.Length > 0 Then .AttachAutoInclude = mailIncludeFlag(0)
		End With

		' The direct SQL path is chosen on the raw size in KB, not the compressed size.
		' CanStoreDirect runs the connection test on first use.
		If dataSizeK > UploadControl.TargetWS.DirectSQLUploadOverKB AndAlso _
		  UploadControl.CanStoreDirect Then
			If DirectFileLoader.ConnectTo() Then
				stored = DirectFileLoader.StoreIntoCatalog(sourceFileName, fileType, _
				  UtilityToolkit.IO.StreamToByteArray(finalData, CType(FinalSize, Integer)), finalDataMethod, CType(dataLength, Integer), fileHash, _
				  fromUser, catType, docRef, folderContainer, sourceContact, altContact, _
				  attDocMasterKey, attDocItemKey, mailIncludeFlag, referenceDate, _
				  fileProject, fileKeywords, otherKeywords, sourceDocNo, sourceRevNo, sourceBatchNo)
				If stored Then
					FileKey = DirectFileLoader.LastStoredCatalogKey
					TraceMsg("Catalog of " & sourceFileName & " succeeded; Mode=Direct; Key=" & FileKey.ToString)
				Else
					SetLastFailureMsg(DirectFileLoader.LastError)
					Dim errMsg As String = LastFailureMsg()
					TraceMsg("Catalog of " & sourceFileName & " failed, Err=" & errMsg)
					' A failed direct store throws instead of falling back to the web service.
					Throw New ApplicationException(errMsg)
				End If
			Else
				stored = False
				' A failed connect disables direct storage for the rest of this settings block,
				' and the file falls through to the web service below.
				UploadControl.CanStoreDirect = False
				SetLastFailureMsg(DirectFileLoader.LastError)
				TraceMsg("Direct Connect failed, " & LastFailureMsg())
			End If
		End If

		If Not stored Then
			' The row is added to the dataset only on the web service path; the direct path passes
			' the values as arguments.
			dsFileData.FileImage.AddFileImageRow(fidata)
			stored = StoreFileImage(dsFileData, finalData, FinalSize)
			If stored Then
				TraceMsg("Catalog of " & sourceFileName & " succeeded; Mode=WS; Key=" & FileKey.ToString)
			Else
				SetLastFailureMsg(UploadControl.TargetWS.LastSqlResult())
				Dim errMsg As String = LastFailureMsg()
				TraceMsg("Catalog of " & sourceFileName & " failed, Err=" & errMsg)
				Throw New ApplicationException(errMsg)
			End If
		End If

		If stored Then
			If OCRText.Length > 0 Then
				Dim fileOCRText As String
				Dim textData() As Byte = UtilityToolkit.Strings.StringToByteArray(OCRText)
				fileOCRText = Convert.ToBase64String(UtilityToolkit.IO.CompressGZ(textData))
				' Recognised text is gzipped and Base64 encoded before being saved against
				' revision 1.
				UploadControl.TargetWS.SaveFileRecognizeInfo(FileKey.ToString(), 1, "Z"c, fileOCRText, "Text available during upload")
			End If

			If UploadControl.ApproveFilesAfterUpload Then
				' A new file is always revision 1, so that is the version approved.
				UploadControl.TargetWS.CatalogApproveFileVersion(FileKey, 1)
			End If

			Dim routeToParty As Guid = New Guid("3FB46CF8-4EEA-4577-82FA-1C5D18E40768")
			If UploadControl.RouteFilesAfterUpload <> RouteMethod.Disabled Then
				If fileProject Is Nothing Then fileProject = String.Empty
				' Individual makes a routing document for each file. Together makes one when the
				' dataset is empty and adds each file to it until
				' FinishPendingRouteFilesAfterUpload saves it.
				If UploadControl.RouteFilesAfterUpload = RouteMethod.Individual OrElse UploadControl.dsRoute.DocMasterDetail.Count = 0 Then
					If Not UploadControl.TargetWS.NewDocMasterForProject(UploadControl.dsRoute, routeToParty.ToString(), _
					  fileProject) Then
						TraceMsg("Unable to create file routing document")
					Else
						If UploadControl.dsRoute.DocMasterDetail.Count = 0 Then
							TraceMsg("RouteAfter dataset does not contiain routing document -- Aborting")
							Throw New ApplicationException("Failed to obtain document for 'Route After'")
						End If
						UploadControl.dsRoute.DocMasterDetail.Item(0).ResponsibleParty = fromUser
					End If
				End If

				RemoteFiles.AttachImageToDocument(UploadControl.dsRoute, fidata, "as added")
				If UploadControl.RouteFilesAfterUpload = RouteMethod.Individual AndAlso UploadControl.dsRoute.DocMasterDetail.Count = 1 Then
					' Finalize release by converting a single doc to dispatch now
					With UploadControl.dsRoute.DocMasterDetail.Item(0)
						If Not sourceFileName Is Nothing Then
							.Title = sourceFileName
						Else
							.Title = "File added " & Now.ToLongDateString
						End If
					End With
					If Not UploadControl.TargetWS.SaveDocMaster(UploadControl.dsRoute) Then
						TraceMsg("Failed to save routing document")
					Else
						' Clearing after a save makes the next Individual upload create a fresh
						' routing document.
						UploadControl.dsRoute.Clear()
					End If
				End If
			End If
		End If

		Return stored

	End Function

	''' <summary>
	''' Saves the bin data block provided in the passed FileImageRow into the catalog; permits setting fine control of the compress format being used to store the file
	''' </summary>
	''' <param name="dsFileData">Holds the definition of the file to be cataloged; must be a new file if the call is to be successful</param>
	''' <param name="useStream">Designates the source stream; note the data stream will be closed as part of return processing</param>
	''' <param name="FinalDataSize">Fully specifies the final data size for the file</param>
	''' <returns>TRUE if the logic is successful</returns>
	''' <remarks>Generally called as the last step of Store.  However, it may be called by any logic which wants to set a specific compression format for the file data</remarks>
	Public Shared Function StoreFileImage(ByVal dsFileData As PMData, ByVal useStream As Stream, ByVal FinalDataSize As Long) As Boolean

		Dim FinalSizeK As Integer

		FinalSizeK = CInt(FinalDataSize \ 1024)

		Dim xmlBufferSize As Integer
		Dim stored As Boolean = False
		Dim uploaded As Boolean = False
		Dim fidata As PMData.FileImageRow

		' Finalize checks on the dataset
		If dsFileData.FileImage.Count <> 1 Then Throw New ArgumentException("Dataset must contain a single file image")
		fidata = dsFileData.FileImage.Item(0)
		If fidata.IsDataMethodNull Then Throw New ArgumentException("Data Method is required but not specified")
		If fidata.IsbinSizeNull Then Throw New ArgumentException("Raw Data size is required but not specified")
		If fidata.IsDataHashNull Then Throw New ArgumentException("Data hash is required but not specified")

		' Final data under 40 KB goes inline in binData; anything larger is sent through an upload
		' session and referenced by BinDataKey. With integer division, 40,959 bytes is 39 KB and
		' goes inline, while 40,960 bytes uses a session.
		If FinalSizeK < 40 Then
			useStream.Position = 0
			fidata.binData = UtilityToolkit.IO.StreamToByteArray(useStream)
			' This is a byte count used only as the initial capacity of the
			' serialisation buffer.
			xmlBufferSize = CType(FinalDataSize, Integer)
		Else
			Dim UpSession As UploadSessionControl = UploadControl.TargetWS.StartUpload(fidata.FileType, "C", 1)
			If Not UploadData(UpSession, useStream, FinalDataSize) Then
				useStream.Close()
				useStream.Dispose()
				Return False
			End If
			UtilityToolkit.DataAccessLayerBase.SetROColumn(fidata, "BinDataKey", UpSession.SessionKey)
			xmlBufferSize = fidata.BinDataKey.Length * 2
			uploaded = True
		End If

		' The stream passed in is always closed here, whichever path was taken.
		useStream.Close()
		useStream.Dispose()

		' The dataset XML is gzipped only when file data went through an upload session and the
		' client is not a terminal server session.
		Dim useZip As Boolean = If(UploadControl.IsTerminalServerSession(), False, uploaded)

		xmlBufferSize += CType(IIf(useZip, 700, 1500), Integer)

		' Serialize the entries as binary to a MemoryStream object
		Dim compDataStream As MemoryStream = New MemoryStream(xmlBufferSize)
		If Not useZip Then
			dsFileData.WriteXml(compDataStream, XmlWriteMode.IgnoreSchema)
		Else
			' Compress stream using the gZip format
			Dim gZDataStream As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(compDataStream, System.IO.Compression.CompressionMode.Compress)
			dsFileData.WriteXml(gZDataStream, XmlWriteMode.IgnoreSchema)
			gZDataStream.Flush()
			gZDataStream.Close()
		End If
		Dim xmlCompressed() As Byte = compDataStream.ToArray

		compDataStream.Close()
		compDataStream.Dispose()

		TraceMsg(String.Format("Cataloging {0}; ws(Rql={2},Uploaded={6}, gz={1}); file({3},{4:F1}KB,{5:P1})", _
		  fidata.FileName, useZip, xmlCompressed.Length, fidata.DataMethod, fidata.binSize / 1024, _
		  FinalDataSize / CType(IIf(fidata.binSize > 0, fidata.binSize, 99999), Integer), uploaded))

		' Timeout grows by 1 ms per 155 bytes over a 110 second base. For example, 1,550,000 bytes
		' gives 110000 + 10000 = 120000 ms.
		UploadControl.TargetWS.Timeout = 110000 + (xmlCompressed.Length \ 155)

		If useZip Then
			stored = UploadControl.TargetWS.StoreFileImageData(xmlCompressed, "gz")
		Else
			stored = UploadControl.TargetWS.StoreFileImageData(xmlCompressed, "bin")
		End If

		' Restores the timeout captured when the settings block was created or cloned.
		UploadControl.ResetWSTimeout()

		Return stored

	End Function

	''' <summary>
	''' Uses the file name to construct the extension used to catalog the file
	''' </summary>
	Public Shared Function FileTypeFromName(ByVal sourceFileName As String) As String
		Dim forType As String = UtilityToolkit.Strings.JustExt(sourceFileName)

		If forType.Length > 0 And forType.StartsWith(".") Then forType = forType.Substring(1)
		' "html" is shortened to "htm"; other extensions keep their case and length.
		If forType.Length > 3 AndAlso forType.ToLower = "html" Then forType = "htm"

		Return forType

	End Function

	''' <summary>
	''' Provides the most efficient way of transferring the data associated with the passed stream
	''' </summary>
	''' <param name="bData">Holds the data block used to define the actual data</param>
	''' <returns>TRUE if the call is successful, FALSE if an IO error occured</returns>
	Public Shared Function UploadData(ByRef toSession As UploadSessionControl, ByVal bData() As Byte) As Boolean
		Dim dataStream As MemoryStream = New MemoryStream(bData)
		Try
			Return UploadData(toSession, dataStream, bData.Length)
		Finally
			If Not dataStream Is Nothing Then
				dataStream.Close()
				dataStream.Dispose()
				dataStream = Nothing
			End If
		End Try
	End Function

	''' <summary>
	''' Provides the most efficient way of transferring the data associated  with the passed stream
	''' </summary>
	''' <param name="upStream">Specifies the data as a Stream data block</param>
	''' <param name="approxBytes">Specifies the expected number of bytes as transferred to the server from the stream</param>
	''' <returns>TRUE if the call is successful, FALSE if an IO error occured</returns>
	Public Shared Function UploadData(ByRef toSession As UploadSessionControl, ByVal upStream As Stream, ByVal approxBytes As Long) As Boolean
		Dim counter As Integer = 0
		Dim errMsg As String = String.Empty
		Dim bytesRead As Integer
		Dim defaultReadSize As Integer = UploadChunkSize
		Dim ReadBlock() As Byte
		Dim startTime As DateTime
		Dim startPhase As DateTime

		ReDim ReadBlock(defaultReadSize - 1)

		ProgressChange(0.0)
		TraceMsg(String.Format("Starting upload of {0} bytes using key {1}", approxBytes, toSession.SessionKey))
		startTime = Now
		startPhase = Now
		Dim totalBytes As Integer = 0

		Dim fileContinues As Boolean = True
		While fileContinues
			bytesRead = upStream.Read(ReadBlock, 0, defaultReadSize)

			' Any short read is taken as the end of data. If the length is an exact multiple of
			' the chunk size, the last read returns 0 and an empty chunk is still sent.
			If bytesRead < defaultReadSize Then
				ReDim Preserve ReadBlock(bytesRead - 1)
				fileContinues = False
			End If

			totalBytes += bytesRead
			counter += 1
			' Chunk numbers start at 1 and go up by one per chunk, including an empty final chunk.
			If Not UploadControl.TargetWS.UploadChunk(toSession, counter, ReadBlock, False, String.Empty) Then
				Return False
			End If

			' Progress is reported at most about every 2.5 seconds. For example, 241,200 of
			' 482,400 bytes reports 0.5.
			If Now.Subtract(startTime).TotalSeconds > 2.5 Then
				TraceMsg(String.Format("Uploaded chunk {0} of {1} bytes for key {2}", _
				  counter, bytesRead, toSession.SessionKey))
				ProgressChange(totalBytes / approxBytes)
				startTime = Now
			End If

		End While

		ProgressChange(1.0)
		TraceMsg(String.Format("Completed upload of {0} bytes using key {1}, s={2:F1}", _
		  approxBytes, toSession.SessionKey, Now.Subtract(startPhase).TotalSeconds))

		Return True

	End Function


	''' <summary>
	''' Attempts to overlay the data corresponding to the filekey specified in the passed FileImageRow in the catalog
	''' </summary>
	''' <param name="dsFileData">Holds the data definition which defines the file being checed in</param>
	''' <returns>True if the checkin operation is successful</returns>
	''' <remarks>This method catalogs as an increment the next revision using the data provided to emulate creating an individual file image</remarks>
	Public Overloads Shared Function CheckInFile(ByVal dsFileData As PMData) As Boolean

		If dsFileData.FileImage.Count <> 1 Then Throw New ArgumentException("Dataset must contain a single file image definition")

		Dim fidata As PMData.FileImageRow = dsFileData.FileImage.Item(0)

		' binData is moved into a stream and nulled in the row, so the file data is not serialised
		' with the dataset XML.
		Dim bData() As Byte = fidata.binData
		fidata.SetbinDataNull()

		Return CheckInFile(dsFileData, New MemoryStream(bData))

	End Function

	''' <summary>
	''' Attempts to overlay the data corresponding to the filekey specified in the passed stream
	''' </summary>
	''' <param name="dsFileData">Holds the data definition which defines the file being checed in</param>
	''' <param name="dataStream">Specifies the data to be stored</param>
	''' <returns>True if the checkin operation is successful</returns>
	''' <remarks>This method catalogs as an increment the next revision using the data provided to emulate creating an individual file image</remarks>
	Public Overloads Shared Function CheckInFile(ByVal dsFileData As PMData, ByVal dataStream As Stream) As Boolean

		If dsFileData.FileImage.Count <> 1 Then Throw New ArgumentException("Dataset must contain a single file image definition")
		If UploadControl Is Nothing Then Throw New ArgumentException("Upload engine has not been setup")

		Dim dataLength As Long
		Dim dataSize As Integer
		Dim FinalSize As Long
		Dim fidata As PMData.FileImageRow

		Dim ok As Boolean = False
		fidata = dsFileData.FileImage.Item(0)
		dataLength = dataStream.Length
		dataSize = CType(dataLength \ 1024, Integer)
		If dataSize > UploadControl.TargetWS.MaxUploadableFileSizeKB Then
			Throw New ArgumentException(String.Format("File too large: the file being checked in is larger than the maximum size ({0:F0}MB) allowed by this site's configuration", UploadControl.TargetWS.MaxUploadableFileSizeKB / 1024))
		End If

		Dim xmlBufferSize As Integer

		' Finalize checks on the dataset
		With fidata
			' BinDataKey is set here after a session upload, so a caller-supplied value is
			' rejected.
			If Not .IsBinDataKeyNull Then Throw New ApplicationException("BinDataKey is for internal use only and should be NULL")
			If .IsDataHashNull Then
				.DataHash = DirectFileLoader.HashForFileData(dataStream)
				dataStream.Position = 0
			End If
			If Not .IsFileNameNull AndAlso .FileType.Trim.Length = 0 Then .FileType = FileTypeFromName(.FileName)
			.binSize = CType(dataLength, Integer)
		End With

		' Compress the data (as needed) and determine the final data method and size (as known now)
		Dim txtData As String = String.Empty
		Dim finalDataMethod As String = "BIN"
		Dim finalData As Stream

		finalData = DetermineDataCompressionMode(fidata.FileType, dataLength, dataStream, txtData, finalDataMethod, FinalSize)
		' The 40 KB inline threshold is tested against the final, possibly compressed, size.
		dataSize = CType(FinalSize \ 1024, Integer)
		With fidata
			.DataMethod = finalDataMethod
			If Not .IsbinDataNull Then .SetbinDataNull()
		End With

		If dataSize < 40 Then
			finalData.Position = 0
			fidata.binData = UtilityToolkit.IO.StreamToByteArray(finalData)
			xmlBufferSize = CType(FinalSize, Integer)
		Else
			Dim UpSession As UploadSessionControl = UploadControl.TargetWS.StartUpload(fidata.FileType, "C", 1)
			If Not UploadData(UpSession, finalData, FinalSize) Then
				finalData.Close()
				finalData.Dispose()
				SetLastFailureMsg("File data upload failed")
				TraceMsg("Check-in failed: " & LastFailureMsg())
				Return False
			End If
			UtilityToolkit.DataAccessLayerBase.SetROColumn(fidata, "BinDataKey", UpSession.SessionKey)
			xmlBufferSize = fidata.BinDataKey.Length * 2
		End If

		finalData.Close()
		finalData.Dispose()

		'' Serialize the entries as binary to a MemoryStream object
		xmlBufferSize += 2000
		Dim memDataStream As MemoryStream = New MemoryStream(xmlBufferSize)

		'' Compress stream using the gZip format
		Dim gZDataStream As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(memDataStream, System.IO.Compression.CompressionMode.Compress)
		dsFileData.WriteXml(gZDataStream, XmlWriteMode.IgnoreSchema)
		gZDataStream.Flush()
		gZDataStream.Close()
		Dim xmlCompressed() As Byte = memDataStream.ToArray

		Try
			If UploadControl.TargetWS.CheckInFileImageData(xmlCompressed, "gz") Then
				' Only a return of 1 counts as success; any other value fails the check-in even
				' though the server accepted the data.
				Dim fileHash As Integer = UploadControl.TargetWS.VerifyCurrentFileHash(fidata.DocKey.ToString, fidata.DataHash)

				Select Case fileHash
					Case 1
						ok = True

					Case Else
						SetLastFailureMsg("File Hash Mismatch, rc= " & fileHash.ToString)
						TraceMsg("Check-in failed: " & LastFailureMsg())
						ok = False
				End Select
			Else
				SetLastFailureMsg(UploadControl.TargetWS.LastSqlResult())
				TraceMsg("Check-in failed: " & LastFailureMsg())
				ok = False
			End If

		Catch ex As Exception
			SetLastFailureMsg(ex.Message)
			TraceMsg("    Check-in error: " & ex.ToString)
			ok = False
		End Try

		Return ok

	End Function

	''' <summary>
	''' Returns the ErrMsg generated as the result of the last file storage call
	''' </summary>
	''' <returns>The error text associated with the last file storage call</returns>
	Public Shared Function LastFailureMsg() As String
		Return b_LastFailureMsg
	End Function

	''' <summary>
	''' Current ErrMsg as the result of the last file storage call
	''' </summary>
	Private Shared b_LastFailureMsg As String

	Friend Shared Sub SetLastFailureMsg(ByVal newMsg As String)
		b_LastFailureMsg = newMsg
	End Sub

	''' <summary>
	''' Get the final compression mode for this file, depending 
	''' </summary>
	''' <param name="fileType">File type extension (lower case)</param>
	''' <param name="rawSize">File size with no compression</param>
	''' <param name="dataStream">Source data stream</param>
	''' <param name="txtData">Current text data corresponding to document, updated to include source data if it is text</param>
	''' <param name="DataMethod">File data method, initially set to 'BIN', Updated as needed to correspond to the final compression method used for the file</param>
	''' <param name="finalSize">Returns the total data length used to store the file in its compressed form</param>
	''' <returns>Stream object which holds the datta to be used for the file</returns>
	Private Shared Function DetermineDataCompressionMode(ByVal fileType As String, ByVal rawSize As Long, ByVal dataStream As Stream, _
	   ByRef txtData As String, ByRef DataMethod As String, ByRef finalSize As Long) As Stream

		' Zip files are never compressed again; other types are compressed only when the server
		' enables gzip storage for that type.
		Dim useCompressed As Boolean = (String.Compare(fileType, "zip", True) <> 0)
		If useCompressed Then
			useCompressed = UploadControl.TargetWS.GZStoreEnabled(fileType)
		End If

		If txtData Is Nothing Then txtData = String.Empty
		finalSize = rawSize
		' Data of 256 bytes or less keeps DataMethod unchanged and is returned uncompressed.
		If useCompressed AndAlso rawSize > 256 Then
			Dim newSize As Long
			Dim tempFileStream As FileStream
			Dim tfn As String

			' For eml data held in a MemoryStream, the message text replaces txtData. In
			' StoreIntoCatalog that text is then saved as the recognised text for the file.
			If String.Compare(fileType, "eml", True) = 0 AndAlso TypeOf (dataStream) Is MemoryStream Then
				txtData = UtilityToolkit.Strings.ByteArrayToString(DirectCast(dataStream, MemoryStream).ToArray, True)
				' Only long messages are cut, at the first "Content-Type: application/" part. The
				' cut is skipped when that marker is at position 0.
				If txtData.Length > 7000 Then
					Dim attachPos As Integer = txtData.IndexOf("Content-Type: application/", StringComparison.CurrentCultureIgnoreCase)
					If attachPos > 0 Then txtData = txtData.Substring(0, attachPos)
				End If
			End If

			tfn = System.IO.Path.GetTempFileName
			tempFileStream = Nothing
			Try
				tempFileStream = New FileStream(tfn, FileMode.Create, FileAccess.ReadWrite)
				dataStream.Position = 0
				Dim gZDataStream As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(tempFileStream, System.IO.Compression.CompressionMode.Compress)
				UtilityToolkit.IO.StreamCopyWithProgress(dataStream, gZDataStream, rawSize)
				' Closing the GZipStream also closes the temp FileStream under it, so the file is
				' reopened for reading with DeleteOnClose.
				gZDataStream.Close()
				tempFileStream = New FileStream(tfn, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 32768, FileOptions.DeleteOnClose)
				newSize = tempFileStream.Length
				gZDataStream.Dispose()
				' Gzip is kept only when the result is under 256 bytes or saves more than 8000
				' bytes. For example, a 100,000-byte file that compresses to 91,000 bytes saves
				' 9000 and is stored as GZ, while one that compresses to 93,000 saves 7000 and is
				' stored as BIN8 from the original stream.
				If newSize < 256 OrElse rawSize - newSize > 8000 Then
					' On the GZ path the caller's stream is closed here, so callers must only use
					' the returned stream afterwards.
					dataStream.Close()
					dataStream.Dispose()

					Dim finalData() As Byte = UtilityToolkit.IO.StreamToByteArray(tempFileStream)
					DataMethod = "GZ"
					finalSize = newSize
					Return New MemoryStream(finalData)
				Else
					DataMethod = "BIN8"
					dataStream.Position = 0
					Return dataStream
				End If
			Finally
				If Not tempFileStream Is Nothing Then
					tempFileStream.Close()
					tempFileStream.Dispose()
					tempFileStream = Nothing
				End If
				GC.Collect()
				' The temp file may still be locked at this point, so its deletion is queued
				' rather than done directly.
				If File.Exists(tfn) Then UtilityToolkit.IO.DeleteFileLater(New UtilityToolkit.IO.FileToBeDeletedLater(tfn, 0.45))
			End Try
		End If

		' DataMethod is left as passed in, so the caller's initial "BIN" stands.
		dataStream.Position = 0
		Return dataStream
	End Function

	Public Sub New()
		' All members are Shared; creating an instance always throws.
		Throw New ApplicationException("This class should not be instantiated")
	End Sub

	''' <summary>
	''' Defines the settings block used to control the opearation of the FileLoader.StoreIntoCatalog call
	''' </summary>
	''' <remarks>Allocate an instance of this class using the UploadControlFabric method</remarks>
	Public Class UploadControlSettingsBlock

#Region "Class data -- must be a part of each method"
		''' <summary>
		''' The target sfData object, holding a reference to an online WS
		''' </summary>
		Public TargetWS As sfData

		''' <summary>
		''' Holds the connection string used to perform a direct connect upload of the file data
		''' </summary>
		Private b_DirectUploadConnectionInfo As String = String.Empty
		''' <summary>
		''' Holds the maximum threshold (in KB) for files which the local client will attempt to upload
		''' </summary>
		Private b_DirectUploadSizeThresholdKB As Integer = Integer.MaxValue
		''' <summary>
		''' Specifies that all files cataloged are to be set as approved at the time of upload
		''' </summary>
		Private b_ApprovedFilesAfterUpload As Boolean
		''' <summary>
		''' Specifies that some or all files added to the session should be routed to the FileOpsInbox folder on completion of the upload
		''' </summary>
		Private b_RouteAfterUpload As RouteMethod
		''' <summary>
		''' Direct upload availability: 0 = not yet tested, 1 = available, -1 = disabled
		''' </summary>
		Private b_canStoreDirect As Integer = 0
		''' <summary>
		''' Holds the routing document dataset
		''' </summary>
		Private b_dsRoute As PMData

#End Region

		''' <summary>
		''' ClientServerDataSet which specifies the routing paramteters used for routing files
		''' </summary>
		Friend Property dsRoute() As PMData
			Get
				Return b_dsRoute
			End Get
			Set(ByVal value As PMData)
				b_dsRoute = value
			End Set
		End Property
		Friend Function ApproveFilesAfterUpload() As Boolean
			Return b_ApprovedFilesAfterUpload
		End Function
		Friend Function RouteFilesAfterUpload() As RouteMethod
			Return b_RouteAfterUpload
		End Function

		''' <summary>
		''' Determines if there are routing elements as a result of the mode used by the associated upload engine
		''' </summary>
		''' <returns>TRUE if there are files in the dsRoute dataset</returns>
		Public Function RouteFilesAfterUploadPending() As Boolean
			' Pending only when exactly one routing document is held.
			Return (Not b_dsRoute Is Nothing AndAlso b_dsRoute.DocMasterDetail.Count = 1)
		End Function
		''' <summary>
		''' Completes the process of dispatching all of the file routing after the last upload is completed
		''' </summary>
		''' <returns>TRUE if the save is successful; False if an error occured</returns>
		Public Function FinishPendingRouteFilesAfterUpload() As Boolean
			Dim allOK As Boolean = True
			' Nothing to route counts as success.
			If b_dsRoute Is Nothing OrElse b_dsRoute.DocMasterDetail.Count = 0 Then Return allOK
			b_dsRoute.DocMasterDetail.Item(0).Title = String.Format("{0} File{1} added {2}", _
			  b_dsRoute.FileImage.Count, IIf(b_dsRoute.FileImage.Count = 1, "", "s"), Now.ToLongDateString)
			If Not TargetWS.SaveDocMaster(b_dsRoute) Then
				TraceMsg("Failed to save routing document")
				allOK = False
			Else
				b_dsRoute.Clear()
			End If
			Return allOK

		End Function

#Region "Class data -- Will only be set at call to create Upload engine"
		''' <summary>
		''' Reserved for future use: to designate if the client computer was detected as a terminal services client
		''' </summary>
		Private b_ClientIsTerminalServer As Boolean
		Private b_OriginalWSTimeout As Integer
		Private b_SiteURL As String

		Friend b_TraceMsgHandler As MsgHandler
		Friend b_StatusMsgHandler As MsgHandler
		Friend b_ProgressMsgHandler As ProgressHandler

		Private b_ProjectFlexMask As String

#End Region
		Friend Function ConnectionInfo() As String
			Return b_DirectUploadConnectionInfo
		End Function

		Public Function ForSiteAt() As String
			Return b_SiteURL
		End Function
		Private b_OCRTextForNextFileBeingStored As String = Nothing
		Private b_OCRTextForKey As Guid

		''' <summary>
		''' Specifies the OCR text to  be used for the next/current file being saved.
		''' </summary>
		''' <param name="forKey">Specifies the cataloging key for the file; Guid.Empty for all</param>
		''' <param name="theText">Specifes the text; if cast is NULL, any existing text data is cleared</param>
		''' <remarks>File text is normally acquired from the editor.  However, if a file is being uploaded before the document
		''' is fully open, this may be set to use the recognized information available to the external process, thus avoiding javascript reentry issues.</remarks>
		Public Sub SetOCRText(ByVal forKey As Guid, ByVal theText As String)
			b_OCRTextForNextFileBeingStored = theText
			b_OCRTextForKey = forKey
		End Sub

		Friend Function HaveOCRText(ByVal forKey As Guid) As Boolean
			If (b_OCRTextForNextFileBeingStored Is Nothing OrElse b_OCRTextForNextFileBeingStored.Length = 0) Then Return False
			If b_OCRTextForKey.Equals(Guid.Empty) OrElse b_OCRTextForKey.Equals(forKey) Then Return True
			Return False
		End Function

		Friend Function GetOCRText(ByVal forKey As Guid) As String
			' Text set with Guid.Empty matches any file key.
			If Not HaveOCRText(forKey) Then Return String.Empty
			Dim useValue As String = b_OCRTextForNextFileBeingStored
			b_OCRTextForNextFileBeingStored = String.Empty
			Return useValue
		End Function

		Friend Function DirectSizeThresholdKB() As Integer
			Return b_DirectUploadSizeThresholdKB
		End Function

		Friend Function IsTerminalServerSession() As Boolean
			Return b_ClientIsTerminalServer
		End Function

		Friend Function ProjectFlexMask() As String
			Return b_ProjectFlexMask
		End Function

		''' <summary>
		''' Clears the settings of values, intended to remove the reference to the actual upload object after an upload is complete
		''' </summary>
		Public Sub Clear()

			b_canStoreDirect = 0
			b_TraceMsgHandler = Nothing
			b_StatusMsgHandler = Nothing
			TargetWS = Nothing
			b_ProgressMsgHandler = Nothing

		End Sub

		Public Sub ResetWSTimeout()
			TargetWS.Timeout = b_OriginalWSTimeout
		End Sub

		''' <summary>
		''' Resets the settings used to process a current upload session
		''' </summary>
		''' <remarks>This method should be called to setup for the next upload session</remarks>
		Friend Sub ResetEngine()
			dsRoute = Nothing
			If b_RouteAfterUpload <> RouteMethod.Disabled Then
				dsRoute = New PMData
			End If
		End Sub

		Friend Sub New(ByVal useWS As sfData, ByVal connectionInfo As String)

			If connectionInfo Is Nothing Then connectionInfo = String.Empty
			b_DirectUploadConnectionInfo = connectionInfo
			b_canStoreDirect = 0
			TargetWS = useWS
			b_SiteURL = TargetWS.Url.ToString
			b_OriginalWSTimeout = TargetWS.Timeout
			b_ClientIsTerminalServer = RemoteChannelLink.IsTerminalServerSession()
			b_ProjectFlexMask = RemoteChannelLink.DescribeValue(TargetWS, "FlexKeyMask", "PROJECT", Nothing)

			' Without a connection string, direct storage is disabled without a connection test,
			' and the threshold stays at Integer.MaxValue.
			If Not connectionInfo Is Nothing AndAlso connectionInfo.Length > 0 Then
				b_DirectUploadSizeThresholdKB = TargetWS.DirectSQLUploadOverKB
			Else
				Me.CanStoreDirect = False
			End If

		End Sub

		Private Sub New()
		End Sub

		Public Function Clone(ByVal useWS As sfData) As UploadControlSettingsBlock
			Dim newData As UploadControlSettingsBlock = New UploadControlSettingsBlock

			With newData
				.b_DirectUploadConnectionInfo = Me.ConnectionInfo()
				' Direct storage is tested again for each clone. The trace, status and progress
				' handlers are not copied, so they must be set on the clone.
				.b_canStoreDirect = 0
				.TargetWS = useWS
				.b_SiteURL = Me.b_SiteURL
				' The timeout to restore comes from the new web service, not the source block.
				.b_OriginalWSTimeout = useWS.Timeout
				.b_ClientIsTerminalServer = Me.b_ClientIsTerminalServer
				.b_ProjectFlexMask = Me.b_ProjectFlexMask

				If Not .ConnectionInfo Is Nothing AndAlso .ConnectionInfo.Length > 0 Then
					.b_DirectUploadSizeThresholdKB = Me.b_DirectUploadSizeThresholdKB
				Else
					.CanStoreDirect = False
				End If
				' This also gives the clone a fresh routing dataset.
				.SetAfterUploadOptions(Me.b_ApprovedFilesAfterUpload, Me.RouteFilesAfterUpload)
			End With

			Return newData
		End Function

		Public Sub SetAfterUploadOptions(ByVal approveAfter As Boolean, ByVal routeAfter As RouteMethod)

			b_ApprovedFilesAfterUpload = approveAfter
			b_RouteAfterUpload = routeAfter
			b_dsRoute = Nothing
			If b_RouteAfterUpload <> RouteMethod.Disabled Then
				b_dsRoute = New PMData
			End If

		End Sub

		Public Property CanStoreDirect() As Boolean
			Get
				' Tri-state: 0 means not yet tested and triggers one connection test; after that
				' the result is cached.
				If b_canStoreDirect = 0 Then
					If DirectFileLoader.TestConnect(Me.b_DirectUploadConnectionInfo) Then
						b_canStoreDirect = 1
					Else
						b_canStoreDirect = -1
						TraceMsg("Direct upload connect disabled, " & DirectFileLoader.LastError)
					End If
				End If
				Return b_canStoreDirect = 1
			End Get
			Set(ByVal CanStore As Boolean)
				' Direct storage can only be switched off; it is switched back on only by Clear or
				' by a new block.
				If CanStore = True Then Throw New ApplicationException("Can only set CanStoreDirect property to false")
				b_canStoreDirect = -1
			End Set
		End Property

		Public Sub SetTraceMsgHandler(ByVal useHandler As MsgHandler)
			b_TraceMsgHandler = useHandler
		End Sub

		Public Sub SetStatusMsgHandler(ByVal useHandler As MsgHandler)
			b_StatusMsgHandler = useHandler
		End Sub

		Public Sub SetProgressHandler(ByVal useHander As ProgressHandler)
			b_ProgressMsgHandler = useHander
		End Sub

	End Class

	Public Delegate Sub MsgHandler(ByVal msg As String)
	Public Delegate Sub ProgressHandler(ByVal pct As Double)

#End Region

#Region "Class Data"
	''' <summary>
	''' Specifies the maximum chunk size for an upload/download/read/write I/O operation
	''' </summary>
	''' <remarks>This value is used to limit the buffer size used by the source and target servers during data transfer over the Web Service interface</remarks>
	Private Shared ReadOnly UploadChunkSize As Integer = 120600
#End Region


End Class

End Namespace
