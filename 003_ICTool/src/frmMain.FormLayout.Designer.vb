Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuCleanUpInstallBase.Index = 11
        Me.mnuCleanUpInstallBase.Text = "Clean Install Base"
        Me.MenuItem13.Index = 12
        Me.MenuItem13.Text = "Clean ASP.NET Temp..."
        Me.MenuItem11.Index = 3
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKB, Me.MenuItem4, Me.mnuAbout})
        Me.MenuItem11.Text = "Help"
        Me.mnuKB.Index = 0
        Me.mnuKB.Text = "Online Knowledgebase"
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Text = "About"
        Me.fdPackage.DefaultExt = "xml"
        Me.fdPackage.Title = "Find Package to Apply"
        Me.fdSaveAs.DefaultExt = "XML"
        Me.fdSaveAs.FileName = "BradenexConfig_new.xml"
        Me.fdSaveAs.Filter = "Configuration Files|*.xml"
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLabel, Me.pbInner, Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 607)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1127, 35)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.tsLabel.Name = "tsLabel"
        Me.tsLabel.Size = New System.Drawing.Size(908, 30)
        Me.tsLabel.Spring = True
        Me.tsLabel.Text = "Loading..."
        Me.tsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pbInner.Name = "pbInner"
        Me.pbInner.Size = New System.Drawing.Size(100, 29)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 29)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(340, 81)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 13)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "hour, every"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(121, 81)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 13)
        Me.Label46.TabIndex = 34
        Me.Label46.Text = "From the"
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 123)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(563, 90)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sites"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(264, 13)
        Me.Label47.TabIndex = 42
        Me.Label47.Text = "This instance of sfATC is shared by the following Sites:"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 62)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(183, 13)
        Me.Label48.TabIndex = 43
        Me.Label48.Text = "Double click for additional information"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(290, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(267, 4)
        Me.ListBox1.TabIndex = 41
        Me.TextBox2.Location = New System.Drawing.Point(407, 105)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(37, 20)
        Me.TextBox2.TabIndex = 40
        Me.TextBox2.Tag = "WEATHER.INTERVAL"
        Me.TextBox2.Visible = False
        Me.TextBox3.Location = New System.Drawing.Point(297, 105)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(37, 20)
        Me.TextBox3.TabIndex = 39
        Me.TextBox3.Tag = "WEATHER.STOP"
        Me.TextBox3.Visible = False
        Me.TextBox4.Location = New System.Drawing.Point(175, 106)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(37, 20)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Tag = "WEATHER.START"
        Me.TextBox4.Visible = False
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(449, 81)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 13)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "hours"
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(218, 81)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(71, 13)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "hour, until the"
        Me.CheckBox3.Location = New System.Drawing.Point(20, 46)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(261, 24)
        Me.CheckBox3.TabIndex = 1
        Me.CheckBox3.Tag = "AlertNoti.Enabled"
        Me.CheckBox3.Text = "Outbound Alert Notifications ( requires SMTP)"
        Me.CheckBox4.Location = New System.Drawing.Point(20, 16)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.Tag = "InBox.Enabled"
        Me.CheckBox4.Text = "Automatic Workflow"
        Me.CheckBox7.Location = New System.Drawing.Point(20, 76)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(113, 24)
        Me.CheckBox7.TabIndex = 2
        Me.CheckBox7.Tag = "Weather.Enabled"
        Me.CheckBox7.Text = "Weather Log"
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.SaveFileDialog_License.DefaultExt = "lic"
        Me.SaveFileDialog_License.FileName = "sfPMS_active.lic"
        Me.SaveFileDialog_License.Filter = "License Files|*.lic"
        Me.SaveFileDialog_License.RestoreDirectory = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1127, 642)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.tcMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(614, 457)
        Me.Name = "frmMain"
        Me.Text = "Bradenex Configuration"
        Me.tcMain.ResumeLayout(False)
        Me.tpWelcome.ResumeLayout(False)
        Me.tpWelcome.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpStart.ResumeLayout(False)
        Me.tpStart.PerformLayout()
        CType(Me.bsReleaseList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigControl, System.ComponentModel.ISupportInitialize).EndInit()
        ' A BindingSource sorts only once it and its data set are initialized (Mono rejects a sort before).
        Me.bsReleaseList.Sort = "Description"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpSol.ResumeLayout(False)
        Me.txXTS.ResumeLayout(False)
        Me.TPIntro.ResumeLayout(False)
        Me.tpXTS.ResumeLayout(False)
        Me.tpXTS.PerformLayout()
        CType(Me.bsXTSPartners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bsXTSPartners.Sort = "PartnerType"
        Me.tpCloud.ResumeLayout(False)
        Me.tpDSL.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.tpESign.ResumeLayout(False)
        Me.tpESign.PerformLayout()
        Me.tpSQL.ResumeLayout(False)
        Me.tcSQL.ResumeLayout(False)
        Me.tpCheckSQL.ResumeLayout(False)
        Me.tpCheckSQL.PerformLayout()
        Me.tpFullText.ResumeLayout(False)
        Me.tpFullText.PerformLayout()
        Me.tpSQLJobs.ResumeLayout(False)
        Me.tpArchive.ResumeLayout(False)
        Me.tpArchive.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnFinalArchiveAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPriorVersionArchiveAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.griddata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.tpRS1.ResumeLayout(False)
        Me.tpRS1.PerformLayout()
        Me.tpPDS.ResumeLayout(False)
        Me.tpSFPMS.ResumeLayout(False)
        Me.tpSFPMS.PerformLayout()
        Me.tcsfPMS.ResumeLayout(False)
        Me.tpBranding.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.bsIconHeightList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bsIconHeightList.Sort = "Info"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.tpMember.ResumeLayout(False)
        Me.tpMember.PerformLayout()
        CType(Me.grdSites, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMemberGridRow.ResumeLayout(False)
        Me.tpCache.ResumeLayout(False)
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPageData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnLookupResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCatalog.ResumeLayout(False)
        CType(Me.spnSQLDirectKB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMaxCatFZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSession.ResumeLayout(False)
        Me.tpSession.PerformLayout()
        CType(Me.spnVSPDHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpOptions.ResumeLayout(False)
        Me.tpOptions.PerformLayout()
        CType(Me.spnErrorRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMaxReqLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPWRx.ResumeLayout(False)
        Me.tcPassword.ResumeLayout(False)
        Me.tpPWComplexity.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPWRetries.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toPWGoogle.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.toEntra.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.tpPWLDAP.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.bsLDAPSSLMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bsLDAPSSLMode.Sort = "Descript"
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAgents.ResumeLayout(False)
        Me.tpAdmin.ResumeLayout(False)
        Me.tpAdmin.PerformLayout()
        CType(Me.nudTraceLogNoOfDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpIIS.ResumeLayout(False)
        Me.tpIIS.PerformLayout()
        Me.tpSQLRS.ResumeLayout(False)
        Me.tpSQLRS.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpATC.ResumeLayout(False)
        Me.tpATC.PerformLayout()
        Me.tcATC.ResumeLayout(False)
        Me.tpWeather.ResumeLayout(False)
        Me.tpWeather.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnATCWorkStopAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnATCWorkStartAt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.spnWeatherEvery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnWeatherStopAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnWeatherStartAt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpRoute.ResumeLayout(False)
        Me.tpRoute.PerformLayout()
        Me.tpPOP.ResumeLayout(False)
        Me.tpPOP.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.spnPopStopAtHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPopStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpTextFind.ResumeLayout(False)
        Me.tpTextFind.PerformLayout()
        Me.tpATCAdvanced.ResumeLayout(False)
        Me.tpATCAdvanced.PerformLayout()
        Me.tpFax.ResumeLayout(False)
        Me.tpFax.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpjVue.ResumeLayout(False)
        Me.tpjVue.PerformLayout()
        Me.tpSMTP.ResumeLayout(False)
        Me.tpSMTP.PerformLayout()
        CType(Me.spnSMTPPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMaxMailKB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFinish.ResumeLayout(False)
        CType(Me.BrowserAgentTagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BrowserAgentTagBindingSource.Sort = "Description"
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
