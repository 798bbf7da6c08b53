' A settings dialog for a number of days and a number of folders, each held in a NumericUpDown.
' Callers may preset values with the Set methods, show the dialog, then read the properties. OK
' clamps both values into range before closing, and Cancel resets them to 60 days and 9 folders.
Imports System.Windows.Forms
Partial Public Class frmRBSettings
    Dim _noOfDays As Integer = 60
    Dim _noOfFolders As Integer = 9

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ReadOnly Property NoOfDays() As Integer
        Get
            Return CInt(nudNoOfDays.Value)
        End Get
    End Property

    ReadOnly Property NoOfFolders() As Integer
        Get
            Return CInt(nudNoOfFolders.Value)
        End Get
    End Property

    Public Sub SetNoOfFolders(ByVal newVal As Integer)
        ' NumericUpDown rejects a value outside its Minimum..Maximum with an exception, so newVal
        ' must already be in range.
        nudNoOfFolders.Value = newVal
    End Sub

    Public Sub SetNoOfDays(ByVal newVal As Integer)
        nudNoOfDays.Value = newVal
    End Sub

    Private Sub nudControls_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudNoOfDays.Leave, nudNoOfFolders.Leave
        With CType(sender, NumericUpDown)
            If .Value < .Minimum Then .Value = .Minimum
            If .Value > .Maximum Then .Value = .Maximum
        End With

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Runs the same clamping as Leave on both controls, so the values read after OK stay
        ' within range.
        nudControls_Leave(nudNoOfDays, Nothing)
        nudControls_Leave(nudNoOfFolders, Nothing)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' After Cancel the properties return these defaults, not the values the caller preset.
        nudNoOfDays.Value = 60
        nudNoOfFolders.Value = 9
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
