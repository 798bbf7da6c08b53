''' <summary>
''' Collects the local paths for a new database's data (MDF), secondary data (NDF) and log (LDF)
''' files. The caller sets DBN before showing the form, and Load puts it in place of the $$DBN$$
''' token in the three default paths. The user can accept only when all three paths pass the same
''' check that marks each field as it is edited. If the data and log paths share a directory, the
''' user gets one chance to go back and edit. On acceptance the paths are copied into FN and the
''' dialog returns OK.
''' </summary>
Public Class frmDBPaths
    Public DBN As String
    ''' <summary>
    ''' Result slots: 0 holds MDF, 1 holds NDF and 2 holds LDF. They are filled only when the dialog
    ''' closes with OK, so the caller should read them only after an OK result.
    ''' </summary>
    Public FN(2) As String

    Private Sub frmDBPaths_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ctiMDF.Value = ctiMDF.Value.Replace("$$DBN$$", DBN)
        ctiNDF.Value = ctiNDF.Value.Replace("$$DBN$$", DBN)
        ctiLDF.Value = ctiLDF.Value.Replace("$$DBN$$", DBN)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If IsFormValid() = True Then
            Dim msg As String
            Dim ContinueProcessing As Boolean = True

            ' The warning appears only when the MDF and LDF values have the same JustPath.
            ' Answering Yes leaves the dialog open for editing; No accepts the paths as entered.
            If UtilityToolkit.Strings.JustPath(ctiMDF.Value) = UtilityToolkit.Strings.JustPath(ctiLDF.Value) Then
                msg = "Best Practices:  To maximize performance and increase recoverability in production environments, " & _
                      "the SQL Transaction Log (LDF) should be on a separate physical drive from the data.  While you can move these SQL files " & _
                      "any time after creating the database using Enterprise Manager, you " & _
                      "should consider revising the paths you specified."
                msg = msg & ControlChars.NewLine & "Change your entries now?"
                If MessageBox.Show(Me, msg, "IcTool", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                   MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ContinueProcessing = False
                End If
            End If

            If ContinueProcessing = True Then

                FN(0) = ctiMDF.Value
                FN(1) = ctiNDF.Value
                FN(2) = ctiLDF.Value

                ' Setting DialogResult before Close is what tells the caller that FN now holds
                ' valid paths.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        Else
            MsgBox("Please enter valid and complete local paths for the database files.")
        End If
    End Sub

    Private Function IsFormValid() As Boolean
        If Me.IsValidLocalPath(ctiMDF.Value) = True AndAlso Me.IsValidLocalPath(ctiNDF.Value) = True _
           AndAlso Me.IsValidLocalPath(ctiLDF.Value) = True Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function IsValidLocalPath(ByVal checkPath As String) As Boolean
        ' An empty value or a UNC share such as "\\srv\data\x.mdf" is rejected. Anything else
        ' passes, including "D:\Data\x.mdf" or even a relative name.
        If checkPath.Length = 0 OrElse checkPath.StartsWith("\\") = True Then Return False
        Return True
    End Function

    ''' <summary>
    ''' One handler serves all three path controls. An empty StateMsg clears the warning shown on
    ''' the control.
    ''' </summary>
    Private Sub TextChanged_CheckPath(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles ctiNDF.TextChanged, ctiMDF.TextChanged, ctiLDF.TextChanged

        Dim thisCTI As CfgTextItem = CType(sender, CfgTextItem)

        If Me.IsValidLocalPath(thisCTI.Value) = True Then
            thisCTI.StateMsg = ""
        Else
            thisCTI.StateMsg = "Path is not valid!"
        End If

    End Sub

End Class
