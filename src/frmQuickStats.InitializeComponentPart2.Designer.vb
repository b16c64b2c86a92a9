Partial Class frmQuickStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuickStats))
        'kryptonLabel61
        '
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel61.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel61.TabIndex = 23
        Me.KryptonLabel61.Text = "Drops:"
        Me.KryptonLabel61.Values.ExtraText = ""
        Me.KryptonLabel61.Values.Image = Nothing
        Me.KryptonLabel61.Values.Text = "Drops:"
        '
        'kryptonLabel64
        '
        Me.KryptonLabel64.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel64.Location = New System.Drawing.Point(5, 234)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel64.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel64.TabIndex = 24
        Me.KryptonLabel64.Text = "PAT:"
        Me.KryptonLabel64.Values.ExtraText = ""
        Me.KryptonLabel64.Values.Image = Nothing
        Me.KryptonLabel64.Values.Text = "PAT:"
        '
        'kryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup3.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup3.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup3.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup3.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(356, 6)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        Me.KryptonHeaderGroup3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'kryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonPanel5)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(114, 375)
        Me.KryptonHeaderGroup3.TabIndex = 48
        Me.KryptonHeaderGroup3.Text = "Heading"
        Me.KryptonHeaderGroup3.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup3.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup3.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Rushing"
        Me.KryptonHeaderGroup3.ValuesSecondary.Image = Nothing
        '
        'kryptonPanel5
        '
        Me.KryptonPanel5.Controls.Add(Me.lblRushAtt)
        Me.KryptonPanel5.Controls.Add(Me.lblRushYds)
        Me.KryptonPanel5.Controls.Add(Me.lblRushYPG)
        Me.KryptonPanel5.Controls.Add(Me.lblRushYPA)
        Me.KryptonPanel5.Controls.Add(Me.lblRushTD)
        Me.KryptonPanel5.Controls.Add(Me.lblRushPAT)
        Me.KryptonPanel5.Controls.Add(Me.lblRushLost)
        Me.KryptonPanel5.Controls.Add(Me.lblRushFum)
        Me.KryptonPanel5.Controls.Add(Me.lblRushFD)
        Me.KryptonPanel5.Controls.Add(Me.lblRushLong)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel68)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel72)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel71)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel70)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel69)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel65)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel66)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel67)
        Me.KryptonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel5.Size = New System.Drawing.Size(112, 352)
        Me.KryptonPanel5.TabIndex = 0
        '
        'lblRushAtt
        '
        Me.lblRushAtt.AutoSize = False
        Me.lblRushAtt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushAtt.Location = New System.Drawing.Point(50, 4)
        Me.lblRushAtt.Name = "lblRushAtt"
        Me.lblRushAtt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushAtt.Size = New System.Drawing.Size(49, 17)
        Me.lblRushAtt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushAtt.TabIndex = 70
        Me.lblRushAtt.Text = "0"
        Me.lblRushAtt.Values.ExtraText = ""
        Me.lblRushAtt.Values.Image = Nothing
        Me.lblRushAtt.Values.Text = "0"
        '
        'lblRushYds
        '
        Me.lblRushYds.AutoSize = False
        Me.lblRushYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushYds.Location = New System.Drawing.Point(50, 27)
        Me.lblRushYds.Name = "lblRushYds"
        Me.lblRushYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushYds.Size = New System.Drawing.Size(49, 17)
        Me.lblRushYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushYds.TabIndex = 69
        Me.lblRushYds.Text = "0"
        Me.lblRushYds.Values.ExtraText = ""
        Me.lblRushYds.Values.Image = Nothing
        Me.lblRushYds.Values.Text = "0"
        '
        'lblRushYPG
        '
        Me.lblRushYPG.AutoSize = False
        Me.lblRushYPG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushYPG.Location = New System.Drawing.Point(50, 50)
        Me.lblRushYPG.Name = "lblRushYPG"
        Me.lblRushYPG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushYPG.Size = New System.Drawing.Size(49, 17)
        Me.lblRushYPG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushYPG.TabIndex = 68
        Me.lblRushYPG.Text = "0"
        Me.lblRushYPG.Values.ExtraText = ""
        Me.lblRushYPG.Values.Image = Nothing
        Me.lblRushYPG.Values.Text = "0"
        '
        'lblRushYPA
        '
        Me.lblRushYPA.AutoSize = False
        Me.lblRushYPA.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushYPA.Location = New System.Drawing.Point(50, 73)
        Me.lblRushYPA.Name = "lblRushYPA"
        Me.lblRushYPA.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushYPA.Size = New System.Drawing.Size(49, 17)
        Me.lblRushYPA.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushYPA.TabIndex = 67
        Me.lblRushYPA.Text = "0"
        Me.lblRushYPA.Values.ExtraText = ""
        Me.lblRushYPA.Values.Image = Nothing
        Me.lblRushYPA.Values.Text = "0"
        '
        'lblRushTD
        '
        Me.lblRushTD.AutoSize = False
        Me.lblRushTD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushTD.Location = New System.Drawing.Point(50, 96)
        Me.lblRushTD.Name = "lblRushTD"
        Me.lblRushTD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushTD.Size = New System.Drawing.Size(49, 17)
        Me.lblRushTD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushTD.TabIndex = 66
        Me.lblRushTD.Text = "0"
        Me.lblRushTD.Values.ExtraText = ""
        Me.lblRushTD.Values.Image = Nothing
        Me.lblRushTD.Values.Text = "0"
        '
        'lblRushPAT
        '
        Me.lblRushPAT.AutoSize = False
        Me.lblRushPAT.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushPAT.Location = New System.Drawing.Point(50, 212)
        Me.lblRushPAT.Name = "lblRushPAT"
        Me.lblRushPAT.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushPAT.Size = New System.Drawing.Size(49, 17)
        Me.lblRushPAT.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushPAT.TabIndex = 65
        Me.lblRushPAT.Text = "0"
        Me.lblRushPAT.Values.ExtraText = ""
        Me.lblRushPAT.Values.Image = Nothing
        Me.lblRushPAT.Values.Text = "0"
        '
        'lblRushLost
        '
        Me.lblRushLost.AutoSize = False
        Me.lblRushLost.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushLost.Location = New System.Drawing.Point(50, 188)
        Me.lblRushLost.Name = "lblRushLost"
        Me.lblRushLost.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushLost.Size = New System.Drawing.Size(49, 17)
        Me.lblRushLost.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushLost.TabIndex = 64
        Me.lblRushLost.Text = "0"
        Me.lblRushLost.Values.ExtraText = ""
        Me.lblRushLost.Values.Image = Nothing
        Me.lblRushLost.Values.Text = "0"
        '
        'lblRushFum
        '
        Me.lblRushFum.AutoSize = False
        Me.lblRushFum.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushFum.Location = New System.Drawing.Point(50, 165)
        Me.lblRushFum.Name = "lblRushFum"
        Me.lblRushFum.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushFum.Size = New System.Drawing.Size(49, 17)
        Me.lblRushFum.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushFum.TabIndex = 63
        Me.lblRushFum.Text = "0"
        Me.lblRushFum.Values.ExtraText = ""
        Me.lblRushFum.Values.Image = Nothing
        Me.lblRushFum.Values.Text = "0"
        '
        'lblRushFD
        '
        Me.lblRushFD.AutoSize = False
        Me.lblRushFD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushFD.Location = New System.Drawing.Point(50, 142)
        Me.lblRushFD.Name = "lblRushFD"
        Me.lblRushFD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushFD.Size = New System.Drawing.Size(49, 17)
        Me.lblRushFD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushFD.TabIndex = 62
        Me.lblRushFD.Text = "0"
        Me.lblRushFD.Values.ExtraText = ""
        Me.lblRushFD.Values.Image = Nothing
        Me.lblRushFD.Values.Text = "0"
        '
        'lblRushLong
        '
        Me.lblRushLong.AutoSize = False
        Me.lblRushLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblRushLong.Location = New System.Drawing.Point(50, 119)
        Me.lblRushLong.Name = "lblRushLong"
        Me.lblRushLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblRushLong.Size = New System.Drawing.Size(49, 17)
        Me.lblRushLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblRushLong.TabIndex = 61
        Me.lblRushLong.Text = "0"
        Me.lblRushLong.Values.ExtraText = ""
        Me.lblRushLong.Values.Image = Nothing
        Me.lblRushLong.Values.Text = "0"
        '
        'kryptonLabel10
        '
        Me.KryptonLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel10.Location = New System.Drawing.Point(5, 73)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel10.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel10.TabIndex = 43
        Me.KryptonLabel10.Text = "YPA:"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "YPA:"
        '
        'kryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel9.Location = New System.Drawing.Point(5, 50)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel9.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel9.TabIndex = 42
        Me.KryptonLabel9.Text = "YPG:"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "YPG:"
        '
        'kryptonLabel68
        '
        Me.KryptonLabel68.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel68.Location = New System.Drawing.Point(5, 4)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel68.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel68.TabIndex = 35
        Me.KryptonLabel68.Text = "Att:"
        Me.KryptonLabel68.Values.ExtraText = ""
        Me.KryptonLabel68.Values.Image = Nothing
        Me.KryptonLabel68.Values.Text = "Att:"
        '
        'kryptonLabel72
        '
        Me.KryptonLabel72.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel72.Location = New System.Drawing.Point(5, 142)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel72.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel72.TabIndex = 26
        Me.KryptonLabel72.Text = "FD:"
        Me.KryptonLabel72.Values.ExtraText = ""
        Me.KryptonLabel72.Values.Image = Nothing
        Me.KryptonLabel72.Values.Text = "FD:"
        '
        'kryptonLabel71
        '
        Me.KryptonLabel71.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel71.Location = New System.Drawing.Point(5, 119)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel71.Size = New System.Drawing.Size(39, 17)
        Me.KryptonLabel71.TabIndex = 32
        Me.KryptonLabel71.Text = "Long:"
        Me.KryptonLabel71.Values.ExtraText = ""
        Me.KryptonLabel71.Values.Image = Nothing
        Me.KryptonLabel71.Values.Text = "Long:"
        '
        'kryptonLabel70
        '
        Me.KryptonLabel70.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel70.Location = New System.Drawing.Point(5, 96)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel70.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel70.TabIndex = 33
        Me.KryptonLabel70.Text = "TD:"
        Me.KryptonLabel70.Values.ExtraText = ""
        Me.KryptonLabel70.Values.Image = Nothing
        Me.KryptonLabel70.Values.Text = "TD:"
        '
        'kryptonLabel69
        '
        Me.KryptonLabel69.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel69.Location = New System.Drawing.Point(5, 27)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel69.Size = New System.Drawing.Size(32, 17)
        Me.KryptonLabel69.TabIndex = 34
        Me.KryptonLabel69.Text = "Yds:"
        Me.KryptonLabel69.Values.ExtraText = ""
        Me.KryptonLabel69.Values.Image = Nothing
        Me.KryptonLabel69.Values.Text = "Yds:"
        '
        'kryptonLabel65
        '
        Me.KryptonLabel65.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel65.Location = New System.Drawing.Point(5, 165)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel65.Size = New System.Drawing.Size(36, 17)
        Me.KryptonLabel65.TabIndex = 41
        Me.KryptonLabel65.Text = "Fum:"
        Me.KryptonLabel65.Values.ExtraText = ""
        Me.KryptonLabel65.Values.Image = Nothing
        Me.KryptonLabel65.Values.Text = "Fum:"
        '
        'kryptonLabel66
        '
        Me.KryptonLabel66.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel66.Location = New System.Drawing.Point(5, 188)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel66.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel66.TabIndex = 40
        Me.KryptonLabel66.Text = "Lost:"
        Me.KryptonLabel66.Values.ExtraText = ""
        Me.KryptonLabel66.Values.Image = Nothing
        Me.KryptonLabel66.Values.Text = "Lost:"
        '
        'kryptonLabel67
        '
        Me.KryptonLabel67.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel67.Location = New System.Drawing.Point(5, 212)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel67.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel67.TabIndex = 36
        Me.KryptonLabel67.Text = "PAT:"
        Me.KryptonLabel67.Values.ExtraText = ""
        Me.KryptonLabel67.Values.Image = Nothing
        Me.KryptonLabel67.Values.Text = "PAT:"
        '
        'kryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup1.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup1.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup1.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(131, 6)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        Me.KryptonHeaderGroup1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'kryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonPanel3)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(115, 375)
        Me.KryptonHeaderGroup1.TabIndex = 46
        Me.KryptonHeaderGroup1.Text = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Passing"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'kryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.lblPassAtt)
        Me.KryptonPanel3.Controls.Add(Me.lblPassComp)
        Me.KryptonPanel3.Controls.Add(Me.lblPassPct)
        Me.KryptonPanel3.Controls.Add(Me.lblPassYds)
        Me.KryptonPanel3.Controls.Add(Me.lblPassYPG)
        Me.KryptonPanel3.Controls.Add(Me.lblPassYPA)
        Me.KryptonPanel3.Controls.Add(Me.lblPassRating)
        Me.KryptonPanel3.Controls.Add(Me.lblPassEff)
        Me.KryptonPanel3.Controls.Add(Me.lblPassTD)
        Me.KryptonPanel3.Controls.Add(Me.lblPassPAT)
        Me.KryptonPanel3.Controls.Add(Me.lblPassFD)
        Me.KryptonPanel3.Controls.Add(Me.lblPassLong)
        Me.KryptonPanel3.Controls.Add(Me.lblPassInt)
        Me.KryptonPanel3.Controls.Add(Me.lblPassSacks)
        Me.KryptonPanel3.Controls.Add(Me.lblPassYL)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel8)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel17)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel19)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel20)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel21)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel57)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel59)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel3.Size = New System.Drawing.Size(113, 352)
        Me.KryptonPanel3.TabIndex = 0
        '
        'lblPassAtt
        '
        Me.lblPassAtt.AutoSize = False
        Me.lblPassAtt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassAtt.Location = New System.Drawing.Point(60, 4)
        Me.lblPassAtt.Name = "lblPassAtt"
        Me.lblPassAtt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassAtt.Size = New System.Drawing.Size(49, 17)
        Me.lblPassAtt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassAtt.TabIndex = 69
        Me.lblPassAtt.Text = "0"
        Me.lblPassAtt.Values.ExtraText = ""
        Me.lblPassAtt.Values.Image = Nothing
        Me.lblPassAtt.Values.Text = "0"
        '
        'lblPassComp
        '
        Me.lblPassComp.AutoSize = False
        Me.lblPassComp.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassComp.Location = New System.Drawing.Point(60, 27)
        Me.lblPassComp.Name = "lblPassComp"
        Me.lblPassComp.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassComp.Size = New System.Drawing.Size(49, 17)
        Me.lblPassComp.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassComp.TabIndex = 68
        Me.lblPassComp.Text = "0"
        Me.lblPassComp.Values.ExtraText = ""
        Me.lblPassComp.Values.Image = Nothing
        Me.lblPassComp.Values.Text = "0"
        '
        'lblPassPct
        '
        Me.lblPassPct.AutoSize = False
        Me.lblPassPct.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassPct.Location = New System.Drawing.Point(60, 50)
        Me.lblPassPct.Name = "lblPassPct"
        Me.lblPassPct.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassPct.Size = New System.Drawing.Size(49, 17)
        Me.lblPassPct.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassPct.TabIndex = 67
        Me.lblPassPct.Text = "0"
        Me.lblPassPct.Values.ExtraText = ""
        Me.lblPassPct.Values.Image = Nothing
        Me.lblPassPct.Values.Text = "0"
        '
        'lblPassYds
        '
        Me.lblPassYds.AutoSize = False
        Me.lblPassYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassYds.Location = New System.Drawing.Point(60, 73)
        Me.lblPassYds.Name = "lblPassYds"
        Me.lblPassYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassYds.Size = New System.Drawing.Size(49, 17)
        Me.lblPassYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassYds.TabIndex = 66
        Me.lblPassYds.Text = "0"
        Me.lblPassYds.Values.ExtraText = ""
        Me.lblPassYds.Values.Image = Nothing
        Me.lblPassYds.Values.Text = "0"
        '
        'lblPassYPG
        '
        Me.lblPassYPG.AutoSize = False
        Me.lblPassYPG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassYPG.Location = New System.Drawing.Point(60, 96)
        Me.lblPassYPG.Name = "lblPassYPG"
        Me.lblPassYPG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassYPG.Size = New System.Drawing.Size(49, 17)
        Me.lblPassYPG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassYPG.TabIndex = 65
        Me.lblPassYPG.Text = "0"
        Me.lblPassYPG.Values.ExtraText = ""
        Me.lblPassYPG.Values.Image = Nothing
        Me.lblPassYPG.Values.Text = "0"
        '
        'lblPassYPA
        '
        Me.lblPassYPA.AutoSize = False
        Me.lblPassYPA.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassYPA.Location = New System.Drawing.Point(60, 119)
        Me.lblPassYPA.Name = "lblPassYPA"
        Me.lblPassYPA.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassYPA.Size = New System.Drawing.Size(49, 17)
        Me.lblPassYPA.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassYPA.TabIndex = 64
        Me.lblPassYPA.Text = "0"
        Me.lblPassYPA.Values.ExtraText = ""
        Me.lblPassYPA.Values.Image = Nothing
        Me.lblPassYPA.Values.Text = "0"
        '
        'lblPassRating
        '
        Me.lblPassRating.AutoSize = False
        Me.lblPassRating.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassRating.Location = New System.Drawing.Point(60, 142)
        Me.lblPassRating.Name = "lblPassRating"
        Me.lblPassRating.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassRating.Size = New System.Drawing.Size(49, 17)
        Me.lblPassRating.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassRating.TabIndex = 63
        Me.lblPassRating.Text = "0"
        Me.lblPassRating.Values.ExtraText = ""
        Me.lblPassRating.Values.Image = Nothing
        Me.lblPassRating.Values.Text = "0"
        '
        'lblPassEff
        '
        Me.lblPassEff.AutoSize = False
        Me.lblPassEff.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassEff.Location = New System.Drawing.Point(60, 165)
        Me.lblPassEff.Name = "lblPassEff"
        Me.lblPassEff.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassEff.Size = New System.Drawing.Size(49, 17)
        Me.lblPassEff.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassEff.TabIndex = 62
        Me.lblPassEff.Text = "0"
        Me.lblPassEff.Values.ExtraText = ""
        Me.lblPassEff.Values.Image = Nothing
        Me.lblPassEff.Values.Text = "0"
        '
        'lblPassTD
        '
        Me.lblPassTD.AutoSize = False
        Me.lblPassTD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassTD.Location = New System.Drawing.Point(60, 188)
        Me.lblPassTD.Name = "lblPassTD"
        Me.lblPassTD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassTD.Size = New System.Drawing.Size(49, 17)
        Me.lblPassTD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassTD.TabIndex = 61
        Me.lblPassTD.Text = "0"
        Me.lblPassTD.Values.ExtraText = ""
        Me.lblPassTD.Values.Image = Nothing
        Me.lblPassTD.Values.Text = "0"
        '
        'lblPassPAT
        '
        Me.lblPassPAT.AutoSize = False
        Me.lblPassPAT.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassPAT.Location = New System.Drawing.Point(60, 326)
        Me.lblPassPAT.Name = "lblPassPAT"
        Me.lblPassPAT.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassPAT.Size = New System.Drawing.Size(49, 17)
        Me.lblPassPAT.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassPAT.TabIndex = 60
        Me.lblPassPAT.Text = "0"
        Me.lblPassPAT.Values.ExtraText = ""
        Me.lblPassPAT.Values.Image = Nothing
        Me.lblPassPAT.Values.Text = "0"
        '
        'lblPassFD
        '
        Me.lblPassFD.AutoSize = False
        Me.lblPassFD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassFD.Location = New System.Drawing.Point(60, 303)
        Me.lblPassFD.Name = "lblPassFD"
        Me.lblPassFD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassFD.Size = New System.Drawing.Size(49, 17)
        Me.lblPassFD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassFD.TabIndex = 59
        Me.lblPassFD.Text = "0"
        Me.lblPassFD.Values.ExtraText = ""
        Me.lblPassFD.Values.Image = Nothing
        Me.lblPassFD.Values.Text = "0"
        '
        'lblPassLong
        '
        Me.lblPassLong.AutoSize = False
        Me.lblPassLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassLong.Location = New System.Drawing.Point(60, 280)
        Me.lblPassLong.Name = "lblPassLong"
        Me.lblPassLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassLong.Size = New System.Drawing.Size(49, 17)
        Me.lblPassLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassLong.TabIndex = 58
        Me.lblPassLong.Text = "0"
        Me.lblPassLong.Values.ExtraText = ""
        Me.lblPassLong.Values.Image = Nothing
        Me.lblPassLong.Values.Text = "0"
        '
        'lblPassInt
        '
        Me.lblPassInt.AutoSize = False
        Me.lblPassInt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassInt.Location = New System.Drawing.Point(60, 211)
        Me.lblPassInt.Name = "lblPassInt"
        Me.lblPassInt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassInt.Size = New System.Drawing.Size(49, 17)
        Me.lblPassInt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassInt.TabIndex = 57
        Me.lblPassInt.Text = "0"
        Me.lblPassInt.Values.ExtraText = ""
        Me.lblPassInt.Values.Image = Nothing
        Me.lblPassInt.Values.Text = "0"
        '
        'lblPassSacks
        '
        Me.lblPassSacks.AutoSize = False
        Me.lblPassSacks.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassSacks.Location = New System.Drawing.Point(60, 234)
        Me.lblPassSacks.Name = "lblPassSacks"
        Me.lblPassSacks.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassSacks.Size = New System.Drawing.Size(49, 17)
        Me.lblPassSacks.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassSacks.TabIndex = 56
        Me.lblPassSacks.Text = "0"
        Me.lblPassSacks.Values.ExtraText = ""
        Me.lblPassSacks.Values.Image = Nothing
        Me.lblPassSacks.Values.Text = "0"
        '
        'lblPassYL
        '
        Me.lblPassYL.AutoSize = False
        Me.lblPassYL.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblPassYL.Location = New System.Drawing.Point(60, 257)
        Me.lblPassYL.Name = "lblPassYL"
        Me.lblPassYL.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblPassYL.Size = New System.Drawing.Size(49, 17)
        Me.lblPassYL.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassYL.TabIndex = 55
        Me.lblPassYL.Text = "0"
        Me.lblPassYL.Values.ExtraText = ""
        Me.lblPassYL.Values.Image = Nothing
        Me.lblPassYL.Values.Text = "0"
        '
        'kryptonLabel8
        '
        Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel8.Location = New System.Drawing.Point(3, 165)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel8.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel8.TabIndex = 22
        Me.KryptonLabel8.Text = "Eff:"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "Eff:"
        '
        'kryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 142)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel7.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel7.TabIndex = 21
        Me.KryptonLabel7.Text = "Rating:"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Rating:"
        '
        'kryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 119)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel6.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel6.TabIndex = 20
        Me.KryptonLabel6.Text = "YPA:"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "YPA:"
        '
        'kryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 96)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel5.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel5.TabIndex = 19
        Me.KryptonLabel5.Text = "YPG:"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "YPG:"
        '
        'kryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 50)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel4.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel4.TabIndex = 18
        Me.KryptonLabel4.Text = "Pct:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "Pct:"
        '
        'kryptonLabel22
        '
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel22.Location = New System.Drawing.Point(3, 4)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel22.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel22.TabIndex = 8
        Me.KryptonLabel22.Text = "Att:"
        Me.KryptonLabel22.Values.ExtraText = ""
        Me.KryptonLabel22.Values.Image = Nothing
        Me.KryptonLabel22.Values.Text = "Att:"
        '
        'kryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 303)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel15.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel15.TabIndex = 1
        Me.KryptonLabel15.Text = "FD:"
        Me.KryptonLabel15.Values.ExtraText = ""
        Me.KryptonLabel15.Values.Image = Nothing
        Me.KryptonLabel15.Values.Text = "FD:"
        '
        'kryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel16.Location = New System.Drawing.Point(3, 280)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel16.Size = New System.Drawing.Size(39, 17)
        Me.KryptonLabel16.TabIndex = 2
        Me.KryptonLabel16.Text = "Long:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing

    End Sub
End Class
