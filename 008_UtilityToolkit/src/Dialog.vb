Imports System.IO
Imports System.Windows.Forms.Design

Public NotInheritable Class Dialog

#Region "Private Class(es)"
   ''' <summary>
   ''' FolderNameEditor.FolderBrowser is a protected nested class, so it is reachable only from a
   ''' subclass.
   ''' </summary>
   Private Class GetDirBrowser
      Inherits FolderNameEditor

      'Constructors(s)
      Public Sub New()
         Me.fBrowser = New FolderNameEditor.FolderBrowser
      End Sub

      'Method(s)
      Public Function ShowIt(ByVal textdescription As String) As String
         With fBrowser
            .Description = textdescription
            .ShowDialog()
            Return .DirectoryPath
         End With
      End Function
      'Variable(s)
      Private fBrowser As FolderNameEditor.FolderBrowser
   End Class
#End Region

   ' No instance is needed as all functions are shared
   Private Sub New()
   End Sub

   ''' <summary>
   ''' Asks the user for a folder
   ''' </summary>
   ''' <returns>Name of the directory selected</returns>
   ''' <remarks></remarks>
   Public Shared Function GetDir() As String
      Return GetDir("")
   End Function

   ''' <summary>
   ''' Asks the user for a folder
   ''' </summary>
   ''' <param name="tcTitle">Text displayed in the Dialog</param>
   ''' <returns>Name of the directory selected</returns>
   ''' <remarks></remarks>
   Public Shared Function GetDir(ByVal tcTitle As String) As String
      Dim loDirBrowser As New GetDirBrowser
      Return loDirBrowser.ShowIt(tcTitle)
   End Function

   ''' <summary>
   ''' Asks the user for a file
   ''' </summary>
   ''' <returns>The file selected by the user</returns>
   ''' <remarks></remarks>
   Public Shared Function GetFile() As String
      Return __GetFile("", 0, "")
   End Function

   ''' <summary>
   ''' Asks the user for a file
   ''' </summary>
   ''' <param name="tcFileExtension">The allowed file extension(s) seperated by a ';' i.e. "txt;m;prg"</param>
   ''' <returns>The file selected by the user</returns>
   ''' <remarks></remarks>
   Public Shared Function GetFile(ByVal tcFileExtension As String) As String
      ' tcFileExtension must not be Nothing, because Trim is called on it.
      Return __GetFile(tcFileExtension.Trim, 3, "")  '3 = first of the given extensions
   End Function

   ''' <summary>
   ''' Asks the user for a file
   ''' </summary>
   ''' <param name="tcFileExtension">The allowed file extension(s) seperated by a ';' i.e. "txt;m;prg"</param>
   ''' <param name="tcTitle">Text displayed in the Dialog</param>
   ''' <returns>The file selected by the user</returns>
   ''' <remarks></remarks>
   Public Shared Function GetFile(ByVal tcFileExtension As String, ByVal tcTitle As String) As String
      Return __GetFile(tcFileExtension.Trim, 3, tcTitle)
   End Function


#Region "Private Methods"
   Private Shared Function __GetFile(ByVal tcFilter As String, ByVal tnFilterIndex As Integer, ByVal tcTitle As String) As String
      Dim lcFileName As String = ""
      Dim lcFilter As String = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
      ' FilterIndex is 1-based, so 2 selects "All files" when no extensions are given.
      Dim lnFilterIndex As Integer = 2
      Dim lcTitle As String = "Open"

      If tcFilter.Length > 0 Then
         lcFilter += __GetExtension(tcFilter)
         lnFilterIndex = tnFilterIndex
      End If
      If tcTitle.Length > 0 Then lcTitle = tcTitle

      Using loDialog As New OpenFileDialog
      With loDialog
         .Filter = lcFilter
         .FilterIndex = lnFilterIndex
         .Title = lcTitle
         ' This resets the process's current directory after the dialog closes, so the next call
         ' opens in the same place.
         .RestoreDirectory = True
         .InitialDirectory = Directory.GetCurrentDirectory
         If .ShowDialog() <> DialogResult.Cancel Then
            lcFileName = .FileName
         End If

      End With
      End Using

      Return lcFileName
   End Function

   Private Shared Function __GetExtension(ByVal lcExtension As String) As String

      Dim lcExtSplit() As String
      Dim lcToken As String
      Dim lcCurrentTitle As String

      Dim loBuilder As New Text.StringBuilder
      Dim lnValue As Integer
      ' Splitting on '|' as well as ';' lets callers pass ready "description|pattern" pairs.
      Dim lcDelimiters As Char() = {";"c, "|"c}
      lcExtSplit = lcExtension.Split(lcDelimiters)

      lcCurrentTitle = ""
      For lnValue = 0 To lcExtSplit.Length - 1
         lcToken = lcExtSplit(lnValue).Trim
         ' A token containing "(" is held as the display text for the next token, so "Text
         ' (*.txt);txt" becomes "|Text (*.txt)|*.txt". A held title with no token after it is
         ' dropped.
         If lcToken.IndexOf("(") >= 0 And lcCurrentTitle.Length = 0 Then
            lcCurrentTitle = lcToken
         Else
            ' Only tokens without a dot get the "*." prefix, so "*.m" stays unchanged.
            If lcToken.IndexOf(".") < 0 Then lcToken = "*." & lcToken
            ' Without a held title the pattern doubles as its own description: "txt;prg" gives
            ' "|*.txt|*.txt|*.prg|*.prg".
            If lcCurrentTitle.Length = 0 Then
               loBuilder.Append("|" & lcToken)
               loBuilder.Append("|" & lcToken)

            Else
               loBuilder.Append("|" & lcCurrentTitle)
               loBuilder.Append("|" & lcToken)

            End If
            lcCurrentTitle = ""
         End If

      Next
      Return loBuilder.ToString
   End Function
#End Region
End Class
