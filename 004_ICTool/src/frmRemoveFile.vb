Imports System.Collections.Specialized

Public Class frmRemoveFile
    Private FList As System.Collections.Specialized.StringCollection
    Private strMsg As String
    Private mainForm As IMainCFGForm
    Private cleanerForm As frmInstallBaseClean

    Private Sub frmRemoveFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LstFile.DataSource = FList
        If Not Me.Owner Is Nothing Then
            ' Owner chain is frmInstallBaseClean, then the main form; either may be Nothing.
            mainForm = TryCast(Me.Owner.Owner, IMainCFGForm)
            cleanerForm = TryCast(Me.Owner, frmInstallBaseClean)
        End If
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal FileList As System.Collections.ArrayList)
        Me.New()
        FList = New StringCollection
        For Each fle As String In FileList
            FList.Add(fle)
        Next
    End Sub
    ''' <summary>
    ''' Shares the caller's collection, so kept files leave it too; the ArrayList overload copies
    ''' instead.
    ''' </summary>
    Public Sub New(ByVal FileList As StringCollection)
        Me.New()
        FList = FileList
    End Sub

    Private Sub LstFile_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstFile.DoubleClick
        FList.Remove(CStr(LstFile.SelectedItem))
        ' StringCollection raises no change events, so rebinding is what refreshes the list.
        LstFile.DataSource = Nothing
        ' To a copy: Mono restores the same list's old position, past the end once the last line goes.
        LstFile.DataSource = FList.Cast(Of String).ToList()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        ' The first failure stops the loop; later files stay and the form still closes.
        Try
            Dim fl As StringEnumerator
            fl = FList.GetEnumerator
            Do While fl.MoveNext
                strMsg = "Deleted file " & fl.Current
                If Not mainForm Is Nothing Then mainForm.LogMsg(strMsg)
                ' Counted only when RemoveFile deleted the file (it returns False for a kept one).
                If cfgLogic.RemoveFile(fl.Current) AndAlso Not cleanerForm Is Nothing Then
                    cleanerForm.DeletedFilecount += 1
                End If
            Loop

        Catch ex As Exception
            MsgBox("Problem removing file - " & ex.ToString)
        End Try
        Me.Close()
    End Sub
End Class
