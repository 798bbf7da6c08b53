''' <summary>
''' Offered at load while the site traces or debugs: Yes disables the trace settings. The offer's
''' date is stored in TraceOfferDate so it returns a day later at the earliest.
''' </summary>
Public Class frmPageTraceSettings

    Private Sub frmPageTraceSettings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        With cfgLogic.ConfigSupport
            lbSettings.Items.Add("Page trace: " & .GetCfgItemValue("TraceEnabled", True).ToString)
            lbSettings.Items.Add("ASP.NET debug: " & .GetCfgItemValue("ASPDBG", True).ToString)
            lbSettings.Items.Add("Copy PDB files: " & .GetCfgItemValue("CopyPDBFiles", True).ToString)
            lbSettings.Items.Add("Data access trace: " & .GetCfgItemValue("DALTraceLevel", "None").ToString)
        End With
    End Sub

    Private Sub frmPageTraceSettings_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        cfgLogic.SetCfgItemValue("TraceOfferDate", Today.ToString("yyyy-MM-dd"))
    End Sub

End Class
