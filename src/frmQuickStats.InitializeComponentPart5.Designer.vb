Partial Class frmQuickStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuickStats))
        Me.btnST.Location = New System.Drawing.Point(146, 4)
        Me.btnST.Name = "btnST"
        Me.btnST.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnST.Size = New System.Drawing.Size(100, 25)
        Me.btnST.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnST.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnST.StateCommon.Border.Rounding = 5
        Me.btnST.TabIndex = 2
        Me.btnST.Text = "Special Teams"
        Me.btnST.Values.ExtraText = ""
        Me.btnST.Values.Image = Nothing
        Me.btnST.Values.Text = "Special Teams"
        Me.btnOffense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOffense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnOffense.Checked = True
        Me.btnOffense.Location = New System.Drawing.Point(-1, 4)
        Me.btnOffense.Name = "btnOffense"
        Me.btnOffense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnOffense.Size = New System.Drawing.Size(71, 25)
        Me.btnOffense.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnOffense.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnOffense.StateCommon.Border.Rounding = 5
        Me.btnOffense.TabIndex = 0
        Me.btnOffense.Text = "Offense"
        Me.btnOffense.Values.ExtraText = ""
        Me.btnOffense.Values.Image = Nothing
        Me.btnOffense.Values.Text = "Offense"
        Me.Filter1.DBConn = Nothing
        Me.Filter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Filter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Filter1.Location = New System.Drawing.Point(0, 0)
        Me.Filter1.Margin = New System.Windows.Forms.Padding(2)
        Me.Filter1.Name = "Filter1"
        Me.Filter1.ShowDate = True
        Me.Filter1.ShowGame = True
        Me.Filter1.ShowGroupBy = False
        Me.Filter1.ShowLocation = True
        Me.Filter1.ShowOpponent = True
        Me.Filter1.ShowPlayer = True
        Me.Filter1.ShowRefreshButton = True
        Me.Filter1.ShowSeason = True
        Me.Filter1.ShowSortBy = False
        Me.Filter1.Size = New System.Drawing.Size(625, 139)
        Me.Filter1.SortByType = Filter.SortType.SortByHitting
        Me.Filter1.StatViewFilter = Nothing
        Me.Filter1.TabIndex = 0
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnST)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnOffense)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDefense)
        Me.KryptonCheckSet1.CheckedButton = Me.btnOffense
        Me.lblSTKOYds.AutoSize = False
        Me.lblSTKOYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblSTKOYds.Location = New System.Drawing.Point(398, 188)
        Me.lblSTKOYds.Name = "lblSTKOYds"
        Me.lblSTKOYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblSTKOYds.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKOYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKOYds.TabIndex = 91
        Me.lblSTKOYds.Text = "0"
        Me.lblSTKOYds.Values.ExtraText = ""
        Me.lblSTKOYds.Values.Image = Nothing
        Me.lblSTKOYds.Values.Text = "0"
        Me.lblSTKO.AutoSize = False
        Me.lblSTKO.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblSTKO.Location = New System.Drawing.Point(398, 162)
        Me.lblSTKO.Name = "lblSTKO"
        Me.lblSTKO.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblSTKO.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKO.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKO.TabIndex = 90
        Me.lblSTKO.Text = "0"
        Me.lblSTKO.Values.ExtraText = ""
        Me.lblSTKO.Values.Image = Nothing
        Me.lblSTKO.Values.Text = "0"
        Me.KryptonLabel84.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel84.Location = New System.Drawing.Point(327, 162)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel84.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel84.TabIndex = 89
        Me.KryptonLabel84.Text = "KO:"
        Me.KryptonLabel84.Values.ExtraText = ""
        Me.KryptonLabel84.Values.Image = Nothing
        Me.KryptonLabel84.Values.Text = "KO:"
        Me.KryptonLabel85.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel85.Location = New System.Drawing.Point(327, 188)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel85.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel85.TabIndex = 88
        Me.KryptonLabel85.Text = "KO Yds:"
        Me.KryptonLabel85.Values.ExtraText = ""
        Me.KryptonLabel85.Values.Image = Nothing
        Me.KryptonLabel85.Values.Text = "KO Yds:"
        Me.lblSTKOAvg.AutoSize = False
        Me.lblSTKOAvg.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblSTKOAvg.Location = New System.Drawing.Point(398, 214)
        Me.lblSTKOAvg.Name = "lblSTKOAvg"
        Me.lblSTKOAvg.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblSTKOAvg.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKOAvg.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKOAvg.TabIndex = 93
        Me.lblSTKOAvg.Text = "0"
        Me.lblSTKOAvg.Values.ExtraText = ""
        Me.lblSTKOAvg.Values.Image = Nothing
        Me.lblSTKOAvg.Values.Text = "0"
        Me.KryptonLabel87.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel87.Location = New System.Drawing.Point(327, 214)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel87.Size = New System.Drawing.Size(51, 17)
        Me.KryptonLabel87.TabIndex = 92
        Me.KryptonLabel87.Text = "KO Avg:"
        Me.KryptonLabel87.Values.ExtraText = ""
        Me.KryptonLabel87.Values.Image = Nothing
        Me.KryptonLabel87.Values.Text = "KO Avg:"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(625, 559)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmQuickStats"
        Me.Text = "Quick Stats"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.pnlOffense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOffense.ResumeLayout(False)
        Me.pnlOffense.PerformLayout()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.pnlST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlST.ResumeLayout(False)
        Me.pnlST.PerformLayout()
        CType(Me.pnlDefense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDefense.ResumeLayout(False)
        Me.pnlDefense.PerformLayout()
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheckBoxPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
