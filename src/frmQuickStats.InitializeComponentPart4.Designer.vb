Partial Class frmQuickStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(157, 110)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel60.Size = New System.Drawing.Size(65, 17)
        Me.KryptonLabel60.TabIndex = 11
        Me.KryptonLabel60.Text = "Punt Long:"
        Me.KryptonLabel60.Values.ExtraText = ""
        Me.KryptonLabel60.Values.Image = Nothing
        Me.KryptonLabel60.Values.Text = "Punt Long:"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel56.Location = New System.Drawing.Point(157, 58)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel56.Size = New System.Drawing.Size(42, 17)
        Me.KryptonLabel56.TabIndex = 7
        Me.KryptonLabel56.Text = "Punts:"
        Me.KryptonLabel56.Values.ExtraText = ""
        Me.KryptonLabel56.Values.Image = Nothing
        Me.KryptonLabel56.Values.Text = "Punts:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel55.Location = New System.Drawing.Point(3, 61)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel55.Size = New System.Drawing.Size(49, 17)
        Me.KryptonLabel55.TabIndex = 6
        Me.KryptonLabel55.Text = "KR Yds:"
        Me.KryptonLabel55.Values.ExtraText = ""
        Me.KryptonLabel55.Values.Image = Nothing
        Me.KryptonLabel55.Values.Text = "KR Yds:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel54.Location = New System.Drawing.Point(3, 113)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel54.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel54.TabIndex = 5
        Me.KryptonLabel54.Text = "KR Long:"
        Me.KryptonLabel54.Values.ExtraText = ""
        Me.KryptonLabel54.Values.Image = Nothing
        Me.KryptonLabel54.Values.Text = "KR Long:"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel53.Location = New System.Drawing.Point(3, 139)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel53.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel53.TabIndex = 4
        Me.KryptonLabel53.Text = "PR:"
        Me.KryptonLabel53.Values.ExtraText = ""
        Me.KryptonLabel53.Values.Image = Nothing
        Me.KryptonLabel53.Values.Text = "PR:"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel52.Location = New System.Drawing.Point(3, 165)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel52.Size = New System.Drawing.Size(49, 17)
        Me.KryptonLabel52.TabIndex = 3
        Me.KryptonLabel52.Text = "PR Yds:"
        Me.KryptonLabel52.Values.ExtraText = ""
        Me.KryptonLabel52.Values.Image = Nothing
        Me.KryptonLabel52.Values.Text = "PR Yds:"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel51.Location = New System.Drawing.Point(157, 9)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel51.Size = New System.Drawing.Size(44, 17)
        Me.KryptonLabel51.TabIndex = 2
        Me.KryptonLabel51.Text = "PR FC:"
        Me.KryptonLabel51.Values.ExtraText = ""
        Me.KryptonLabel51.Values.Image = Nothing
        Me.KryptonLabel51.Values.Text = "PR FC:"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel50.Location = New System.Drawing.Point(157, 35)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel50.Size = New System.Drawing.Size(55, 17)
        Me.KryptonLabel50.TabIndex = 1
        Me.KryptonLabel50.Text = "PR Long:"
        Me.KryptonLabel50.Values.ExtraText = ""
        Me.KryptonLabel50.Values.Image = Nothing
        Me.KryptonLabel50.Values.Text = "PR Long:"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel49.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel49.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel49.TabIndex = 0
        Me.KryptonLabel49.Text = "KR:"
        Me.KryptonLabel49.Values.ExtraText = ""
        Me.KryptonLabel49.Values.Image = Nothing
        Me.KryptonLabel49.Values.Text = "KR:"
        '
        'pnlDefense
        '
        Me.pnlDefense.Controls.Add(Me.lblDefG)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel81)
        Me.pnlDefense.Controls.Add(Me.lblDefTkl)
        Me.pnlDefense.Controls.Add(Me.lblDefFF)
        Me.pnlDefense.Controls.Add(Me.lblDefFR)
        Me.pnlDefense.Controls.Add(Me.lblDefPenYds)
        Me.pnlDefense.Controls.Add(Me.lblDefPEn)
        Me.pnlDefense.Controls.Add(Me.lblDefFRTD)
        Me.pnlDefense.Controls.Add(Me.lblDefFRY)
        Me.pnlDefense.Controls.Add(Me.lblDefSolo)
        Me.pnlDefense.Controls.Add(Me.lblDefAst)
        Me.pnlDefense.Controls.Add(Me.lblDefSacks)
        Me.pnlDefense.Controls.Add(Me.lblDefTFL)
        Me.pnlDefense.Controls.Add(Me.lblDefInt)
        Me.pnlDefense.Controls.Add(Me.lblDefIntTD)
        Me.pnlDefense.Controls.Add(Me.lblDefIntYds)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel1)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel31)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel36)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel47)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel46)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel45)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel44)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel43)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel35)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel34)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel33)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel32)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel30)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel29)
        Me.pnlDefense.Location = New System.Drawing.Point(487, 290)
        Me.pnlDefense.Name = "pnlDefense"
        Me.pnlDefense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.pnlDefense.PanelBackStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlDefense.Size = New System.Drawing.Size(278, 199)
        Me.pnlDefense.TabIndex = 8
        '
        'lblDefG
        '
        Me.lblDefG.AutoSize = False
        Me.lblDefG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefG.Location = New System.Drawing.Point(59, 9)
        Me.lblDefG.Name = "lblDefG"
        Me.lblDefG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefG.Size = New System.Drawing.Size(49, 17)
        Me.lblDefG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefG.TabIndex = 68
        Me.lblDefG.Text = "0"
        Me.lblDefG.Values.ExtraText = ""
        Me.lblDefG.Values.Image = Nothing
        Me.lblDefG.Values.Text = "0"
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel81.Location = New System.Drawing.Point(3, 9)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel81.Size = New System.Drawing.Size(22, 17)
        Me.KryptonLabel81.TabIndex = 67
        Me.KryptonLabel81.Text = "G:"
        Me.KryptonLabel81.Values.ExtraText = ""
        Me.KryptonLabel81.Values.Image = Nothing
        Me.KryptonLabel81.Values.Text = "G:"
        '
        'lblDefTkl
        '
        Me.lblDefTkl.AutoSize = False
        Me.lblDefTkl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefTkl.Location = New System.Drawing.Point(59, 32)
        Me.lblDefTkl.Name = "lblDefTkl"
        Me.lblDefTkl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefTkl.Size = New System.Drawing.Size(49, 17)
        Me.lblDefTkl.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefTkl.TabIndex = 60
        Me.lblDefTkl.Text = "0"
        Me.lblDefTkl.Values.ExtraText = ""
        Me.lblDefTkl.Values.Image = Nothing
        Me.lblDefTkl.Values.Text = "0"
        '
        'lblDefFF
        '
        Me.lblDefFF.AutoSize = False
        Me.lblDefFF.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefFF.Location = New System.Drawing.Point(229, 9)
        Me.lblDefFF.Name = "lblDefFF"
        Me.lblDefFF.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefFF.Size = New System.Drawing.Size(49, 17)
        Me.lblDefFF.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefFF.TabIndex = 66
        Me.lblDefFF.Text = "0"
        Me.lblDefFF.Values.ExtraText = ""
        Me.lblDefFF.Values.Image = Nothing
        Me.lblDefFF.Values.Text = "0"
        '
        'lblDefFR
        '
        Me.lblDefFR.AutoSize = False
        Me.lblDefFR.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefFR.Location = New System.Drawing.Point(229, 32)
        Me.lblDefFR.Name = "lblDefFR"
        Me.lblDefFR.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefFR.Size = New System.Drawing.Size(49, 17)
        Me.lblDefFR.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefFR.TabIndex = 65
        Me.lblDefFR.Text = "0"
        Me.lblDefFR.Values.ExtraText = ""
        Me.lblDefFR.Values.Image = Nothing
        Me.lblDefFR.Values.Text = "0"
        '
        'lblDefPenYds
        '
        Me.lblDefPenYds.AutoSize = False
        Me.lblDefPenYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefPenYds.Location = New System.Drawing.Point(229, 124)
        Me.lblDefPenYds.Name = "lblDefPenYds"
        Me.lblDefPenYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefPenYds.Size = New System.Drawing.Size(49, 17)
        Me.lblDefPenYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefPenYds.TabIndex = 64
        Me.lblDefPenYds.Text = "0"
        Me.lblDefPenYds.Values.ExtraText = ""
        Me.lblDefPenYds.Values.Image = Nothing
        Me.lblDefPenYds.Values.Text = "0"
        '
        'lblDefPEn
        '
        Me.lblDefPEn.AutoSize = False
        Me.lblDefPEn.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefPEn.Location = New System.Drawing.Point(229, 101)
        Me.lblDefPEn.Name = "lblDefPEn"
        Me.lblDefPEn.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefPEn.Size = New System.Drawing.Size(49, 17)
        Me.lblDefPEn.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefPEn.TabIndex = 63
        Me.lblDefPEn.Text = "0"
        Me.lblDefPEn.Values.ExtraText = ""
        Me.lblDefPEn.Values.Image = Nothing
        Me.lblDefPEn.Values.Text = "0"
        '
        'lblDefFRTD
        '
        Me.lblDefFRTD.AutoSize = False
        Me.lblDefFRTD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefFRTD.Location = New System.Drawing.Point(229, 78)
        Me.lblDefFRTD.Name = "lblDefFRTD"
        Me.lblDefFRTD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefFRTD.Size = New System.Drawing.Size(49, 17)
        Me.lblDefFRTD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefFRTD.TabIndex = 62
        Me.lblDefFRTD.Text = "0"
        Me.lblDefFRTD.Values.ExtraText = ""
        Me.lblDefFRTD.Values.Image = Nothing
        Me.lblDefFRTD.Values.Text = "0"
        '
        'lblDefFRY
        '
        Me.lblDefFRY.AutoSize = False
        Me.lblDefFRY.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefFRY.Location = New System.Drawing.Point(229, 55)
        Me.lblDefFRY.Name = "lblDefFRY"
        Me.lblDefFRY.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefFRY.Size = New System.Drawing.Size(49, 17)
        Me.lblDefFRY.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefFRY.TabIndex = 61
        Me.lblDefFRY.Text = "0"
        Me.lblDefFRY.Values.ExtraText = ""
        Me.lblDefFRY.Values.Image = Nothing
        Me.lblDefFRY.Values.Text = "0"
        '
        'lblDefSolo
        '
        Me.lblDefSolo.AutoSize = False
        Me.lblDefSolo.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefSolo.Location = New System.Drawing.Point(59, 55)
        Me.lblDefSolo.Name = "lblDefSolo"
        Me.lblDefSolo.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefSolo.Size = New System.Drawing.Size(49, 17)
        Me.lblDefSolo.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefSolo.TabIndex = 59
        Me.lblDefSolo.Text = "0"
        Me.lblDefSolo.Values.ExtraText = ""
        Me.lblDefSolo.Values.Image = Nothing
        Me.lblDefSolo.Values.Text = "0"
        '
        'lblDefAst
        '
        Me.lblDefAst.AutoSize = False
        Me.lblDefAst.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefAst.Location = New System.Drawing.Point(59, 78)
        Me.lblDefAst.Name = "lblDefAst"
        Me.lblDefAst.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefAst.Size = New System.Drawing.Size(49, 17)
        Me.lblDefAst.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefAst.TabIndex = 58
        Me.lblDefAst.Text = "0"
        Me.lblDefAst.Values.ExtraText = ""
        Me.lblDefAst.Values.Image = Nothing
        Me.lblDefAst.Values.Text = "0"
        '
        'lblDefSacks
        '
        Me.lblDefSacks.AutoSize = False
        Me.lblDefSacks.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefSacks.Location = New System.Drawing.Point(59, 101)
        Me.lblDefSacks.Name = "lblDefSacks"
        Me.lblDefSacks.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefSacks.Size = New System.Drawing.Size(49, 17)
        Me.lblDefSacks.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefSacks.TabIndex = 57
        Me.lblDefSacks.Text = "0"
        Me.lblDefSacks.Values.ExtraText = ""
        Me.lblDefSacks.Values.Image = Nothing
        Me.lblDefSacks.Values.Text = "0"
        '
        'lblDefTFL
        '
        Me.lblDefTFL.AutoSize = False
        Me.lblDefTFL.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefTFL.Location = New System.Drawing.Point(59, 124)
        Me.lblDefTFL.Name = "lblDefTFL"
        Me.lblDefTFL.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefTFL.Size = New System.Drawing.Size(49, 17)
        Me.lblDefTFL.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefTFL.TabIndex = 56
        Me.lblDefTFL.Text = "0"
        Me.lblDefTFL.Values.ExtraText = ""
        Me.lblDefTFL.Values.Image = Nothing
        Me.lblDefTFL.Values.Text = "0"
        '
        'lblDefInt
        '
        Me.lblDefInt.AutoSize = False
        Me.lblDefInt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefInt.Location = New System.Drawing.Point(59, 147)
        Me.lblDefInt.Name = "lblDefInt"
        Me.lblDefInt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefInt.Size = New System.Drawing.Size(49, 17)
        Me.lblDefInt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefInt.TabIndex = 55
        Me.lblDefInt.Text = "0"
        Me.lblDefInt.Values.ExtraText = ""
        Me.lblDefInt.Values.Image = Nothing
        Me.lblDefInt.Values.Text = "0"
        '
        'lblDefIntTD
        '
        Me.lblDefIntTD.AutoSize = False
        Me.lblDefIntTD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefIntTD.Location = New System.Drawing.Point(59, 193)
        Me.lblDefIntTD.Name = "lblDefIntTD"
        Me.lblDefIntTD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefIntTD.Size = New System.Drawing.Size(49, 17)
        Me.lblDefIntTD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefIntTD.TabIndex = 54
        Me.lblDefIntTD.Text = "0"
        Me.lblDefIntTD.Values.ExtraText = ""
        Me.lblDefIntTD.Values.Image = Nothing
        Me.lblDefIntTD.Values.Text = "0"
        '
        'lblDefIntYds
        '
        Me.lblDefIntYds.AutoSize = False
        Me.lblDefIntYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDefIntYds.Location = New System.Drawing.Point(59, 170)
        Me.lblDefIntYds.Name = "lblDefIntYds"
        Me.lblDefIntYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.lblDefIntYds.Size = New System.Drawing.Size(49, 17)
        Me.lblDefIntYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDefIntYds.TabIndex = 53
        Me.lblDefIntYds.Text = "0"
        Me.lblDefIntYds.Values.ExtraText = ""
        Me.lblDefIntYds.Values.Image = Nothing
        Me.lblDefIntYds.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel1.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel1.TabIndex = 21
        Me.KryptonLabel1.Text = "Tkl:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Tkl:"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel31.Location = New System.Drawing.Point(144, 55)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel31.Size = New System.Drawing.Size(79, 17)
        Me.KryptonLabel31.TabIndex = 20
        Me.KryptonLabel31.Text = "Fum Rec Yds:"
        Me.KryptonLabel31.Values.ExtraText = ""
        Me.KryptonLabel31.Values.Image = Nothing
        Me.KryptonLabel31.Values.Text = "Fum Rec Yds:"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel36.Location = New System.Drawing.Point(144, 78)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel36.Size = New System.Drawing.Size(76, 17)
        Me.KryptonLabel36.TabIndex = 19
        Me.KryptonLabel36.Text = "Fum Rec TD:"
        Me.KryptonLabel36.Values.ExtraText = ""
        Me.KryptonLabel36.Values.Image = Nothing
        Me.KryptonLabel36.Values.Text = "Fum Rec TD:"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel47.Location = New System.Drawing.Point(3, 101)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel47.Size = New System.Drawing.Size(42, 17)
        Me.KryptonLabel47.TabIndex = 1
        Me.KryptonLabel47.Text = "Sacks:"
        Me.KryptonLabel47.Values.ExtraText = ""
        Me.KryptonLabel47.Values.Image = Nothing
        Me.KryptonLabel47.Values.Text = "Sacks:"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel46.Location = New System.Drawing.Point(3, 55)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel46.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel46.TabIndex = 0
        Me.KryptonLabel46.Text = "Solo:"
        Me.KryptonLabel46.Values.ExtraText = ""
        Me.KryptonLabel46.Values.Image = Nothing
        Me.KryptonLabel46.Values.Text = "Solo:"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel45.Location = New System.Drawing.Point(144, 32)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel45.Size = New System.Drawing.Size(58, 17)
        Me.KryptonLabel45.TabIndex = 16
        Me.KryptonLabel45.Text = "Fum Rec:"
        Me.KryptonLabel45.Values.ExtraText = ""
        Me.KryptonLabel45.Values.Image = Nothing
        Me.KryptonLabel45.Values.Text = "Fum Rec:"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel44.Location = New System.Drawing.Point(144, 101)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel44.Size = New System.Drawing.Size(33, 17)
        Me.KryptonLabel44.TabIndex = 15
        Me.KryptonLabel44.Text = "Pen:"
        Me.KryptonLabel44.Values.ExtraText = ""
        Me.KryptonLabel44.Values.Image = Nothing
        Me.KryptonLabel44.Values.Text = "Pen:"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel43.Location = New System.Drawing.Point(144, 124)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel43.Size = New System.Drawing.Size(54, 17)
        Me.KryptonLabel43.TabIndex = 14
        Me.KryptonLabel43.Text = "Pen Yds:"
        Me.KryptonLabel43.Values.ExtraText = ""
        Me.KryptonLabel43.Values.Image = Nothing
        Me.KryptonLabel43.Values.Text = "Pen Yds:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel35.Location = New System.Drawing.Point(144, 9)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel35.Size = New System.Drawing.Size(26, 17)
        Me.KryptonLabel35.TabIndex = 6
        Me.KryptonLabel35.Text = "FF:"
        Me.KryptonLabel35.Values.ExtraText = ""
        Me.KryptonLabel35.Values.Image = Nothing
        Me.KryptonLabel35.Values.Text = "FF:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 147)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel34.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel34.TabIndex = 5
        Me.KryptonLabel34.Text = "Int:"
        Me.KryptonLabel34.Values.ExtraText = ""
        Me.KryptonLabel34.Values.Image = Nothing
        Me.KryptonLabel34.Values.Text = "Int:"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel33.Location = New System.Drawing.Point(3, 170)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel33.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel33.TabIndex = 4
        Me.KryptonLabel33.Text = "Int Yds:"
        Me.KryptonLabel33.Values.ExtraText = ""
        Me.KryptonLabel33.Values.Image = Nothing
        Me.KryptonLabel33.Values.Text = "Int Yds:"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel32.Location = New System.Drawing.Point(3, 193)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel32.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel32.TabIndex = 3
        Me.KryptonLabel32.Text = "Int TD:"
        Me.KryptonLabel32.Values.ExtraText = ""
        Me.KryptonLabel32.Values.Image = Nothing
        Me.KryptonLabel32.Values.Text = "Int TD:"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel30.Location = New System.Drawing.Point(3, 124)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel30.Size = New System.Drawing.Size(32, 17)
        Me.KryptonLabel30.TabIndex = 1
        Me.KryptonLabel30.Text = "TFL:"
        Me.KryptonLabel30.Values.ExtraText = ""
        Me.KryptonLabel30.Values.Image = Nothing
        Me.KryptonLabel30.Values.Text = "TFL:"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel29.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel29.Size = New System.Drawing.Size(30, 17)
        Me.KryptonLabel29.TabIndex = 3
        Me.KryptonLabel29.Text = "Ast:"
        Me.KryptonLabel29.Values.ExtraText = ""
        Me.KryptonLabel29.Values.Image = Nothing
        Me.KryptonLabel29.Values.Text = "Ast:"
        '
        'pnlCheckBoxPanel
        '
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnDefense)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnST)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnOffense)
        Me.pnlCheckBoxPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCheckBoxPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlCheckBoxPanel.Name = "pnlCheckBoxPanel"
        Me.pnlCheckBoxPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.pnlCheckBoxPanel.PanelBackStyle = CType(52, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCheckBoxPanel.Size = New System.Drawing.Size(625, 29)
        Me.pnlCheckBoxPanel.TabIndex = 6
        '
        'btnDefense
        '
        Me.btnDefense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDefense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.btnDefense.Location = New System.Drawing.Point(70, 4)
        Me.btnDefense.Name = "btnDefense"
        Me.btnDefense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnDefense.Size = New System.Drawing.Size(76, 25)
        Me.btnDefense.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDefense.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnDefense.StateCommon.Border.Rounding = 5
        Me.btnDefense.TabIndex = 1
        Me.btnDefense.Text = "Defense"
        Me.btnDefense.Values.ExtraText = ""
        Me.btnDefense.Values.Image = Nothing
        Me.btnDefense.Values.Text = "Defense"
        '
        'btnST
        '
        Me.btnST.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnST.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
    End Sub

End Class
