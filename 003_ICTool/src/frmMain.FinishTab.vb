Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Refreshes the Finish tab from the configuration: the members a publish reaches, the step
    ''' colours reset, and Open only when the site's web.config is there.
    ''' </summary>
    Private Sub tpFinish_Init(ByVal sender As Object, ByVal e As EventArgs)
        cfgLogic.ResolveGlobalSiteResources(ConfigControl.FarmPoint)
        HighlightConfig(cfgLogic.ConfigPublishSteps.PublishDone)

        Dim members As New List(Of String)
        For Each member As ConfigControl.FarmPointRow In ConfigControl.FarmPoint
            If member.RowState <> DataRowState.Deleted AndAlso member.NodeState <> "XX" Then members.Add(member.ServerName)
        Next
        lblCurrentSite.Text = String.Format("{0}{1}Members: {2}", cfgLogic.LaunchURL(), vbCrLf, If(members.Count = 0, "(none)", String.Join(", ", members)))

        chkApplyXTSPackage.Enabled = cfgLogic.ConfigSupport.GetCfgItemValue("EnableXTS", True)
        chkUpdsfATC.Enabled = Not cfgLogic.ConfigSupport.GetCfgItemValue("DisableATC", False)
        chkUpdRS.Enabled = Not cfgLogic.ConfigSupport.GetCfgItemValue("DisableRS", False)
        cmdOpen.Enabled = File.Exists(cfgLogic.GetTargetFilePath("WEBCONFIGPATH"))
    End Sub

End Class
