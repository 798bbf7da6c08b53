Imports System.Windows.Forms

''' <summary>
''' A check box for a Windows service's start mode: checked is automatic start (Start = 2),
''' unchecked is manual (Start = 3). A click by the user writes the mode to the service's
''' registry key; setting Checked from code only shows it.
''' </summary>
Public Class AutoService
    Inherits UserControl

    Private WithEvents chkAuto As New CheckBox
    Private ReadOnly ToolTip1 As New ToolTip

    Public Sub New()
        chkAuto.Dock = DockStyle.Fill
        Controls.Add(chkAuto)
    End Sub

    Public Property ServiceName As String = String.Empty

    Public Property Caption() As String
        Get
            Return chkAuto.Text
        End Get
        Set(ByVal value As String)
            chkAuto.Text = value
        End Set
    End Property

    Public Property Checked() As Boolean
        Get
            Return chkAuto.Checked
        End Get
        Set(ByVal value As Boolean)
            chkAuto.Checked = value
        End Set
    End Property

    Public Property Tip() As String
        Get
            Return ToolTip1.GetToolTip(chkAuto)
        End Get
        Set(ByVal value As String)
            ToolTip1.SetToolTip(chkAuto, value)
        End Set
    End Property

    Private Sub chkAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuto.Click
        Dim svcKey As Microsoft.Win32.RegistryKey = cfgLogic.GetServiceKey(ServiceName)
        If svcKey Is Nothing Then
            MsgBox("The " & ServiceName & " service is not registered on this system")
            Return
        End If
        svcKey.SetValue("Start", IIf(chkAuto.Checked, 2, 3))
        svcKey.Close()
    End Sub

End Class
