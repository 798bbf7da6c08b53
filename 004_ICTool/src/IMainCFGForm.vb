''' <summary>
''' What the dialogs and controls of the tool ask of the main configuration form (frmMain):
''' its messages, its log, and saving the configuration from the screen.
''' </summary>
Public Interface IMainCFGForm
    Function IsFormReady() As Boolean
    Function MsgBox(ByVal msgText As String) As MsgBoxResult
    Function MsgBox(ByVal msgText As String, ByVal Buttons As MsgBoxStyle) As MsgBoxResult
    Function MsgBox(ByVal msgText As String, ByVal Buttons As MsgBoxStyle, ByVal title As String) As MsgBoxResult
    Sub SetWindowTitle()
    Sub LogMsg(ByVal sMsg As String)
    Sub StatusMsg(ByVal sMsg As String)
    Sub AssertMsg(ByVal sMsg As String)
    Sub FatalMsg(ByVal sMsg As String)
    Sub AutoUpdateConfigFromUI()
    Sub UpdateConfigFromUI(Optional forceSave As Boolean = False)
    Sub DailyCFGBackup(ByVal cfn As String)
End Interface

Public Delegate Sub SimpleStringDelegate(ByVal sMsg As String)
Public Delegate Sub CheckManifestDelegate(ByVal sCurManifestID As String)
