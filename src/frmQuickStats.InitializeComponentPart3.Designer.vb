Partial Public Class frmQuickStats

    Inherits System.Windows.Forms.Form
    Implements IChildForm

#Region "Designer Stuff"
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart3()
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Values.Text = "Long:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel17.Location = New System.Drawing.Point(3, 234)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel17.Size = New System.Drawing.Size(42, 17)
        Me.KryptonLabel17.TabIndex = 3
        Me.KryptonLabel17.Text = "Sacks:"
        Me.KryptonLabel17.Values.ExtraText = ""
        Me.KryptonLabel17.Values.Image = Nothing
        Me.KryptonLabel17.Values.Text = "Sacks:"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel18.Location = New System.Drawing.Point(3, 211)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel18.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel18.TabIndex = 4
        Me.KryptonLabel18.Text = "Int:"
        Me.KryptonLabel18.Values.ExtraText = ""
        Me.KryptonLabel18.Values.Image = Nothing
        Me.KryptonLabel18.Values.Text = "Int:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel19.Location = New System.Drawing.Point(3, 188)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel19.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel19.TabIndex = 5
        Me.KryptonLabel19.Text = "TD:"
        Me.KryptonLabel19.Values.ExtraText = ""
        Me.KryptonLabel19.Values.Image = Nothing
        Me.KryptonLabel19.Values.Text = "TD:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel20.Location = New System.Drawing.Point(3, 73)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel20.Size = New System.Drawing.Size(32, 17)
        Me.KryptonLabel20.TabIndex = 6
        Me.KryptonLabel20.Text = "Yds:"
        Me.KryptonLabel20.Values.ExtraText = ""
        Me.KryptonLabel20.Values.Image = Nothing
        Me.KryptonLabel20.Values.Text = "Yds:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel21.Location = New System.Drawing.Point(3, 27)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel21.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel21.TabIndex = 7
        Me.KryptonLabel21.Text = "Comp:"
        Me.KryptonLabel21.Values.ExtraText = ""
        Me.KryptonLabel21.Values.Image = Nothing
        Me.KryptonLabel21.Values.Text = "Comp:"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel57.Location = New System.Drawing.Point(3, 326)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel57.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel57.TabIndex = 15
        Me.KryptonLabel57.Text = "PAT:"
        Me.KryptonLabel57.Values.ExtraText = ""
        Me.KryptonLabel57.Values.Image = Nothing
        Me.KryptonLabel57.Values.Text = "PAT:"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel59.Location = New System.Drawing.Point(3, 257)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel59.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel59.TabIndex = 17
        Me.KryptonLabel59.Text = "Yds Lost:"
        Me.KryptonLabel59.Values.ExtraText = ""
        Me.KryptonLabel59.Values.Image = Nothing
        Me.KryptonLabel59.Values.Text = "Yds Lost:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel28.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel28.Size = New System.Drawing.Size(33, 17)
        Me.KryptonLabel28.TabIndex = 14
        Me.KryptonLabel28.Text = "Pen:"
        Me.KryptonLabel28.Values.ExtraText = ""
        Me.KryptonLabel28.Values.Image = Nothing
        Me.KryptonLabel28.Values.Text = "Pen:"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel27.Location = New System.Drawing.Point(3, 55)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel27.Size = New System.Drawing.Size(54, 17)
        Me.KryptonLabel27.TabIndex = 13
        Me.KryptonLabel27.Text = "Pen Yds:"
        Me.KryptonLabel27.Values.ExtraText = ""
        Me.KryptonLabel27.Values.Image = Nothing
        Me.KryptonLabel27.Values.Text = "Pen Yds:"
        '
        'pnlST
        '
        Me.pnlST.Controls.Add(Me.lblSTKOAvg)
        Me.pnlST.Controls.Add(Me.KryptonLabel87)
        Me.pnlST.Controls.Add(Me.lblSTKOYds)
        Me.pnlST.Controls.Add(Me.lblSTKO)
        Me.pnlST.Controls.Add(Me.KryptonLabel84)
        Me.pnlST.Controls.Add(Me.KryptonLabel85)
        Me.pnlST.Controls.Add(Me.lblSTG)
        Me.pnlST.Controls.Add(Me.KryptonLabel80)
        Me.pnlST.Controls.Add(Me.lblSTFGPct)
        Me.pnlST.Controls.Add(Me.KryptonLabel79)
        Me.pnlST.Controls.Add(Me.lblSTPenYds)
        Me.pnlST.Controls.Add(Me.lblSTPen)
        Me.pnlST.Controls.Add(Me.lblSTPAT)
        Me.pnlST.Controls.Add(Me.lblSTPATAtt)
        Me.pnlST.Controls.Add(Me.lblSTFGLong)
        Me.pnlST.Controls.Add(Me.lblSTFG)
        Me.pnlST.Controls.Add(Me.lblSTFGA)
        Me.pnlST.Controls.Add(Me.lblSTBlkKck)
        Me.pnlST.Controls.Add(Me.lblSTFGBlk)
        Me.pnlST.Controls.Add(Me.lblSTPuntAvg)
        Me.pnlST.Controls.Add(Me.lblSTPuntI20)
        Me.pnlST.Controls.Add(Me.lblSTPunts)
        Me.pnlST.Controls.Add(Me.lblSTPuntYds)
        Me.pnlST.Controls.Add(Me.lblSTPuntLong)
        Me.pnlST.Controls.Add(Me.lblSTPRLong)
        Me.pnlST.Controls.Add(Me.lblSTPRFC)
        Me.pnlST.Controls.Add(Me.lblSTPRAvg)
        Me.pnlST.Controls.Add(Me.lblSTPRYds)
        Me.pnlST.Controls.Add(Me.lblSTPR)
        Me.pnlST.Controls.Add(Me.lblSTKR)
        Me.pnlST.Controls.Add(Me.lblSTKRYds)
        Me.pnlST.Controls.Add(Me.lblSTKRAvg)
        Me.pnlST.Controls.Add(Me.lblSTKRLong)
        Me.pnlST.Controls.Add(Me.KryptonLabel77)
        Me.pnlST.Controls.Add(Me.KryptonLabel48)
        Me.pnlST.Controls.Add(Me.KryptonLabel13)
        Me.pnlST.Controls.Add(Me.KryptonLabel73)
        Me.pnlST.Controls.Add(Me.KryptonLabel74)
        Me.pnlST.Controls.Add(Me.KryptonLabel75)
        Me.pnlST.Controls.Add(Me.KryptonLabel76)
        Me.pnlST.Controls.Add(Me.KryptonLabel37)
        Me.pnlST.Controls.Add(Me.KryptonLabel38)
        Me.pnlST.Controls.Add(Me.KryptonLabel39)
        Me.pnlST.Controls.Add(Me.KryptonLabel40)
        Me.pnlST.Controls.Add(Me.KryptonLabel41)
        Me.pnlST.Controls.Add(Me.KryptonLabel42)
        Me.pnlST.Controls.Add(Me.KryptonLabel58)
        Me.pnlST.Controls.Add(Me.KryptonLabel60)
        Me.pnlST.Controls.Add(Me.KryptonLabel56)
        Me.pnlST.Controls.Add(Me.KryptonLabel55)
        Me.pnlST.Controls.Add(Me.KryptonLabel54)
        Me.pnlST.Controls.Add(Me.KryptonLabel53)
        Me.pnlST.Controls.Add(Me.KryptonLabel52)
        Me.pnlST.Controls.Add(Me.KryptonLabel51)
        Me.pnlST.Controls.Add(Me.KryptonLabel50)
        Me.pnlST.Controls.Add(Me.KryptonLabel49)
        Me.pnlST.Location = New System.Drawing.Point(31, 34)
        Me.pnlST.Name = "pnlST"
        Me.pnlST.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlST.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelLowProfile
        Me.pnlST.Size = New System.Drawing.Size(450, 331)
        Me.pnlST.TabIndex = 1
        '
        'lblSTG
        '
        Me.lblSTG.AutoSize = False
        Me.lblSTG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTG.Location = New System.Drawing.Point(67, 9)
        Me.lblSTG.Name = "lblSTG"
        Me.lblSTG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTG.Size = New System.Drawing.Size(49, 17)
        Me.lblSTG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTG.TabIndex = 87
        Me.lblSTG.Text = "0"
        Me.lblSTG.Values.ExtraText = ""
        Me.lblSTG.Values.Image = Nothing
        Me.lblSTG.Values.Text = "0"
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel80.Location = New System.Drawing.Point(3, 9)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel80.Size = New System.Drawing.Size(22, 17)
        Me.KryptonLabel80.TabIndex = 86
        Me.KryptonLabel80.Text = "G:"
        Me.KryptonLabel80.Values.ExtraText = ""
        Me.KryptonLabel80.Values.Image = Nothing
        Me.KryptonLabel80.Values.Text = "G:"
        '
        'lblSTFGPct
        '
        Me.lblSTFGPct.AutoSize = False
        Me.lblSTFGPct.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTFGPct.Location = New System.Drawing.Point(398, 87)
        Me.lblSTFGPct.Name = "lblSTFGPct"
        Me.lblSTFGPct.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTFGPct.Size = New System.Drawing.Size(49, 17)
        Me.lblSTFGPct.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTFGPct.TabIndex = 85
        Me.lblSTFGPct.Text = "0"
        Me.lblSTFGPct.Values.ExtraText = ""
        Me.lblSTFGPct.Values.Image = Nothing
        Me.lblSTFGPct.Values.Text = "0"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel79.Location = New System.Drawing.Point(327, 84)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel79.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel79.TabIndex = 84
        Me.KryptonLabel79.Text = "FG Pct:"
        Me.KryptonLabel79.Values.ExtraText = ""
        Me.KryptonLabel79.Values.Image = Nothing
        Me.KryptonLabel79.Values.Text = "FG Pct:"
        '
        'lblSTPenYds
        '
        Me.lblSTPenYds.AutoSize = False
        Me.lblSTPenYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPenYds.Location = New System.Drawing.Point(398, 266)
        Me.lblSTPenYds.Name = "lblSTPenYds"
        Me.lblSTPenYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPenYds.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPenYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPenYds.TabIndex = 83
        Me.lblSTPenYds.Text = "0"
        Me.lblSTPenYds.Values.ExtraText = ""
        Me.lblSTPenYds.Values.Image = Nothing
        Me.lblSTPenYds.Values.Text = "0"
        '
        'lblSTPen
        '
        Me.lblSTPen.AutoSize = False
        Me.lblSTPen.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPen.Location = New System.Drawing.Point(398, 237)
        Me.lblSTPen.Name = "lblSTPen"
        Me.lblSTPen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPen.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPen.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPen.TabIndex = 82
        Me.lblSTPen.Text = "0"
        Me.lblSTPen.Values.ExtraText = ""
        Me.lblSTPen.Values.Image = Nothing
        Me.lblSTPen.Values.Text = "0"
        '
        'lblSTPAT
        '
        Me.lblSTPAT.AutoSize = False
        Me.lblSTPAT.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPAT.Location = New System.Drawing.Point(398, 136)
        Me.lblSTPAT.Name = "lblSTPAT"
        Me.lblSTPAT.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPAT.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPAT.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPAT.TabIndex = 81
        Me.lblSTPAT.Text = "0"
        Me.lblSTPAT.Values.ExtraText = ""
        Me.lblSTPAT.Values.Image = Nothing
        Me.lblSTPAT.Values.Text = "0"
        '
        'lblSTPATAtt
        '
        Me.lblSTPATAtt.AutoSize = False
        Me.lblSTPATAtt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPATAtt.Location = New System.Drawing.Point(398, 110)
        Me.lblSTPATAtt.Name = "lblSTPATAtt"
        Me.lblSTPATAtt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPATAtt.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPATAtt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPATAtt.TabIndex = 80
        Me.lblSTPATAtt.Text = "0"
        Me.lblSTPATAtt.Values.ExtraText = ""
        Me.lblSTPATAtt.Values.Image = Nothing
        Me.lblSTPATAtt.Values.Text = "0"
        '
        'lblSTFGLong
        '
        Me.lblSTFGLong.AutoSize = False
        Me.lblSTFGLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTFGLong.Location = New System.Drawing.Point(398, 61)
        Me.lblSTFGLong.Name = "lblSTFGLong"
        Me.lblSTFGLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTFGLong.Size = New System.Drawing.Size(49, 17)
        Me.lblSTFGLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTFGLong.TabIndex = 79
        Me.lblSTFGLong.Text = "0"
        Me.lblSTFGLong.Values.ExtraText = ""
        Me.lblSTFGLong.Values.Image = Nothing
        Me.lblSTFGLong.Values.Text = "0"
        '
        'lblSTFG
        '
        Me.lblSTFG.AutoSize = False
        Me.lblSTFG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTFG.Location = New System.Drawing.Point(398, 38)
        Me.lblSTFG.Name = "lblSTFG"
        Me.lblSTFG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTFG.Size = New System.Drawing.Size(49, 17)
        Me.lblSTFG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTFG.TabIndex = 78
        Me.lblSTFG.Text = "0"
        Me.lblSTFG.Values.ExtraText = ""
        Me.lblSTFG.Values.Image = Nothing
        Me.lblSTFG.Values.Text = "0"
        '
        'lblSTFGA
        '
        Me.lblSTFGA.AutoSize = False
        Me.lblSTFGA.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTFGA.Location = New System.Drawing.Point(398, 9)
        Me.lblSTFGA.Name = "lblSTFGA"
        Me.lblSTFGA.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTFGA.Size = New System.Drawing.Size(49, 17)
        Me.lblSTFGA.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTFGA.TabIndex = 77
        Me.lblSTFGA.Text = "0"
        Me.lblSTFGA.Values.ExtraText = ""
        Me.lblSTFGA.Values.Image = Nothing
        Me.lblSTFGA.Values.Text = "0"
        '
        'lblSTBlkKck
        '
        Me.lblSTBlkKck.AutoSize = False
        Me.lblSTBlkKck.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTBlkKck.Location = New System.Drawing.Point(231, 214)
        Me.lblSTBlkKck.Name = "lblSTBlkKck"
        Me.lblSTBlkKck.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTBlkKck.Size = New System.Drawing.Size(49, 17)
        Me.lblSTBlkKck.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTBlkKck.TabIndex = 76
        Me.lblSTBlkKck.Text = "0"
        Me.lblSTBlkKck.Values.ExtraText = ""
        Me.lblSTBlkKck.Values.Image = Nothing
        Me.lblSTBlkKck.Values.Text = "0"
        '
        'lblSTFGBlk
        '
        Me.lblSTFGBlk.AutoSize = False
        Me.lblSTFGBlk.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTFGBlk.Location = New System.Drawing.Point(231, 188)
        Me.lblSTFGBlk.Name = "lblSTFGBlk"
        Me.lblSTFGBlk.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTFGBlk.Size = New System.Drawing.Size(49, 17)
        Me.lblSTFGBlk.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTFGBlk.TabIndex = 75
        Me.lblSTFGBlk.Text = "0"
        Me.lblSTFGBlk.Values.ExtraText = ""
        Me.lblSTFGBlk.Values.Image = Nothing
        Me.lblSTFGBlk.Values.Text = "0"
        '
        'lblSTPuntAvg
        '
        Me.lblSTPuntAvg.AutoSize = False
        Me.lblSTPuntAvg.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPuntAvg.Location = New System.Drawing.Point(231, 162)
        Me.lblSTPuntAvg.Name = "lblSTPuntAvg"
        Me.lblSTPuntAvg.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPuntAvg.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPuntAvg.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPuntAvg.TabIndex = 74
        Me.lblSTPuntAvg.Text = "0"
        Me.lblSTPuntAvg.Values.ExtraText = ""
        Me.lblSTPuntAvg.Values.Image = Nothing
        Me.lblSTPuntAvg.Values.Text = "0"
        '
        'lblSTPuntI20
        '
        Me.lblSTPuntI20.AutoSize = False
        Me.lblSTPuntI20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPuntI20.Location = New System.Drawing.Point(231, 133)
        Me.lblSTPuntI20.Name = "lblSTPuntI20"
        Me.lblSTPuntI20.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPuntI20.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPuntI20.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPuntI20.TabIndex = 73
        Me.lblSTPuntI20.Text = "0"
        Me.lblSTPuntI20.Values.ExtraText = ""
        Me.lblSTPuntI20.Values.Image = Nothing
        Me.lblSTPuntI20.Values.Text = "0"
        '
        'lblSTPunts
        '
        Me.lblSTPunts.AutoSize = False
        Me.lblSTPunts.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPunts.Location = New System.Drawing.Point(231, 58)
        Me.lblSTPunts.Name = "lblSTPunts"
        Me.lblSTPunts.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPunts.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPunts.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPunts.TabIndex = 72
        Me.lblSTPunts.Text = "0"
        Me.lblSTPunts.Values.ExtraText = ""
        Me.lblSTPunts.Values.Image = Nothing
        Me.lblSTPunts.Values.Text = "0"
        '
        'lblSTPuntYds
        '
        Me.lblSTPuntYds.AutoSize = False
        Me.lblSTPuntYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPuntYds.Location = New System.Drawing.Point(231, 81)
        Me.lblSTPuntYds.Name = "lblSTPuntYds"
        Me.lblSTPuntYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPuntYds.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPuntYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPuntYds.TabIndex = 71
        Me.lblSTPuntYds.Text = "0"
        Me.lblSTPuntYds.Values.ExtraText = ""
        Me.lblSTPuntYds.Values.Image = Nothing
        Me.lblSTPuntYds.Values.Text = "0"
        '
        'lblSTPuntLong
        '
        Me.lblSTPuntLong.AutoSize = False
        Me.lblSTPuntLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPuntLong.Location = New System.Drawing.Point(231, 110)
        Me.lblSTPuntLong.Name = "lblSTPuntLong"
        Me.lblSTPuntLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPuntLong.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPuntLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPuntLong.TabIndex = 70
        Me.lblSTPuntLong.Text = "0"
        Me.lblSTPuntLong.Values.ExtraText = ""
        Me.lblSTPuntLong.Values.Image = Nothing
        Me.lblSTPuntLong.Values.Text = "0"
        '
        'lblSTPRLong
        '
        Me.lblSTPRLong.AutoSize = False
        Me.lblSTPRLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPRLong.Location = New System.Drawing.Point(231, 35)
        Me.lblSTPRLong.Name = "lblSTPRLong"
        Me.lblSTPRLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPRLong.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPRLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPRLong.TabIndex = 69
        Me.lblSTPRLong.Text = "0"
        Me.lblSTPRLong.Values.ExtraText = ""
        Me.lblSTPRLong.Values.Image = Nothing
        Me.lblSTPRLong.Values.Text = "0"
        '
        'lblSTPRFC
        '
        Me.lblSTPRFC.AutoSize = False
        Me.lblSTPRFC.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPRFC.Location = New System.Drawing.Point(231, 9)
        Me.lblSTPRFC.Name = "lblSTPRFC"
        Me.lblSTPRFC.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPRFC.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPRFC.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPRFC.TabIndex = 68
        Me.lblSTPRFC.Text = "0"
        Me.lblSTPRFC.Values.ExtraText = ""
        Me.lblSTPRFC.Values.Image = Nothing
        Me.lblSTPRFC.Values.Text = "0"
        '
        'lblSTPRAvg
        '
        Me.lblSTPRAvg.AutoSize = False
        Me.lblSTPRAvg.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPRAvg.Location = New System.Drawing.Point(67, 191)
        Me.lblSTPRAvg.Name = "lblSTPRAvg"
        Me.lblSTPRAvg.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPRAvg.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPRAvg.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPRAvg.TabIndex = 67
        Me.lblSTPRAvg.Text = "0"
        Me.lblSTPRAvg.Values.ExtraText = ""
        Me.lblSTPRAvg.Values.Image = Nothing
        Me.lblSTPRAvg.Values.Text = "0"
        '
        'lblSTPRYds
        '
        Me.lblSTPRYds.AutoSize = False
        Me.lblSTPRYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPRYds.Location = New System.Drawing.Point(67, 165)
        Me.lblSTPRYds.Name = "lblSTPRYds"
        Me.lblSTPRYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPRYds.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPRYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPRYds.TabIndex = 66
        Me.lblSTPRYds.Text = "0"
        Me.lblSTPRYds.Values.ExtraText = ""
        Me.lblSTPRYds.Values.Image = Nothing
        Me.lblSTPRYds.Values.Text = "0"
        '
        'lblSTPR
        '
        Me.lblSTPR.AutoSize = False
        Me.lblSTPR.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTPR.Location = New System.Drawing.Point(67, 139)
        Me.lblSTPR.Name = "lblSTPR"
        Me.lblSTPR.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTPR.Size = New System.Drawing.Size(49, 17)
        Me.lblSTPR.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTPR.TabIndex = 65
        Me.lblSTPR.Text = "0"
        Me.lblSTPR.Values.ExtraText = ""
        Me.lblSTPR.Values.Image = Nothing
        Me.lblSTPR.Values.Text = "0"
        '
        'lblSTKR
        '
        Me.lblSTKR.AutoSize = False
        Me.lblSTKR.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTKR.Location = New System.Drawing.Point(67, 35)
        Me.lblSTKR.Name = "lblSTKR"
        Me.lblSTKR.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTKR.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKR.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKR.TabIndex = 64
        Me.lblSTKR.Text = "0"
        Me.lblSTKR.Values.ExtraText = ""
        Me.lblSTKR.Values.Image = Nothing
        Me.lblSTKR.Values.Text = "0"
        '
        'lblSTKRYds
        '
        Me.lblSTKRYds.AutoSize = False
        Me.lblSTKRYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTKRYds.Location = New System.Drawing.Point(67, 58)
        Me.lblSTKRYds.Name = "lblSTKRYds"
        Me.lblSTKRYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTKRYds.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKRYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKRYds.TabIndex = 63
        Me.lblSTKRYds.Text = "0"
        Me.lblSTKRYds.Values.ExtraText = ""
        Me.lblSTKRYds.Values.Image = Nothing
        Me.lblSTKRYds.Values.Text = "0"
        '
        'lblSTKRAvg
        '
        Me.lblSTKRAvg.AutoSize = False
        Me.lblSTKRAvg.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTKRAvg.Location = New System.Drawing.Point(67, 87)
        Me.lblSTKRAvg.Name = "lblSTKRAvg"
        Me.lblSTKRAvg.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTKRAvg.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKRAvg.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKRAvg.TabIndex = 62
        Me.lblSTKRAvg.Text = "0"
        Me.lblSTKRAvg.Values.ExtraText = ""
        Me.lblSTKRAvg.Values.Image = Nothing
        Me.lblSTKRAvg.Values.Text = "0"
        '
        'lblSTKRLong
        '
        Me.lblSTKRLong.AutoSize = False
        Me.lblSTKRLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblSTKRLong.Location = New System.Drawing.Point(67, 113)
        Me.lblSTKRLong.Name = "lblSTKRLong"
        Me.lblSTKRLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblSTKRLong.Size = New System.Drawing.Size(49, 17)
        Me.lblSTKRLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblSTKRLong.TabIndex = 61
        Me.lblSTKRLong.Text = "0"
        Me.lblSTKRLong.Values.ExtraText = ""
        Me.lblSTKRLong.Values.Image = Nothing
        Me.lblSTKRLong.Values.Text = "0"
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel77.Location = New System.Drawing.Point(157, 162)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel77.Size = New System.Drawing.Size(59, 17)
        Me.KryptonLabel77.TabIndex = 34
        Me.KryptonLabel77.Text = "Punt Avg:"
        Me.KryptonLabel77.Values.ExtraText = ""
        Me.KryptonLabel77.Values.Image = Nothing
        Me.KryptonLabel77.Values.Text = "Punt Avg:"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel48.Location = New System.Drawing.Point(3, 191)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel48.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel48.TabIndex = 33
        Me.KryptonLabel48.Text = "PR Avg:"
        Me.KryptonLabel48.Values.ExtraText = ""
        Me.KryptonLabel48.Values.Image = Nothing
        Me.KryptonLabel48.Values.Text = "PR Avg:"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel13.Location = New System.Drawing.Point(3, 87)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel13.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel13.TabIndex = 32
        Me.KryptonLabel13.Text = "KR Avg:"
        Me.KryptonLabel13.Values.ExtraText = ""
        Me.KryptonLabel13.Values.Image = Nothing
        Me.KryptonLabel13.Values.Text = "KR Avg:"
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel73.Location = New System.Drawing.Point(327, 136)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel73.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel73.TabIndex = 31
        Me.KryptonLabel73.Text = "PAT:"
        Me.KryptonLabel73.Values.ExtraText = ""
        Me.KryptonLabel73.Values.Image = Nothing
        Me.KryptonLabel73.Values.Text = "PAT:"
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel74.Location = New System.Drawing.Point(327, 35)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel74.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel74.TabIndex = 28
        Me.KryptonLabel74.Text = "FG:"
        Me.KryptonLabel74.Values.ExtraText = ""
        Me.KryptonLabel74.Values.Image = Nothing
        Me.KryptonLabel74.Values.Text = "FG:"
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel75.Location = New System.Drawing.Point(327, 58)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel75.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel75.TabIndex = 27
        Me.KryptonLabel75.Text = "FG Long:"
        Me.KryptonLabel75.Values.ExtraText = ""
        Me.KryptonLabel75.Values.Image = Nothing
        Me.KryptonLabel75.Values.Text = "FG Long:"
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel76.Location = New System.Drawing.Point(327, 110)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel76.Size = New System.Drawing.Size(52, 17)
        Me.KryptonLabel76.TabIndex = 26
        Me.KryptonLabel76.Text = "PAT Att:"
        Me.KryptonLabel76.Values.ExtraText = ""
        Me.KryptonLabel76.Values.Image = Nothing
        Me.KryptonLabel76.Values.Text = "PAT Att:"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel37.Location = New System.Drawing.Point(327, 9)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel37.Size = New System.Drawing.Size(38, 17)
        Me.KryptonLabel37.TabIndex = 23
        Me.KryptonLabel37.Text = "FG A:"
        Me.KryptonLabel37.Values.ExtraText = ""
        Me.KryptonLabel37.Values.Image = Nothing
        Me.KryptonLabel37.Values.Text = "FG A:"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel38.Location = New System.Drawing.Point(157, 84)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel38.Size = New System.Drawing.Size(58, 17)
        Me.KryptonLabel38.TabIndex = 21
        Me.KryptonLabel38.Text = "Punt Yds:"
        Me.KryptonLabel38.Values.ExtraText = ""
        Me.KryptonLabel38.Values.Image = Nothing
        Me.KryptonLabel38.Values.Text = "Punt Yds:"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel39.Location = New System.Drawing.Point(157, 136)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel39.Size = New System.Drawing.Size(61, 17)
        Me.KryptonLabel39.TabIndex = 19
        Me.KryptonLabel39.Text = "Punt <20:"
        Me.KryptonLabel39.Values.ExtraText = ""
        Me.KryptonLabel39.Values.Image = Nothing
        Me.KryptonLabel39.Values.Text = "Punt <20:"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel40.Location = New System.Drawing.Point(327, 237)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel40.Size = New System.Drawing.Size(33, 17)
        Me.KryptonLabel40.TabIndex = 17
        Me.KryptonLabel40.Text = "Pen:"
        Me.KryptonLabel40.Values.ExtraText = ""
        Me.KryptonLabel40.Values.Image = Nothing
        Me.KryptonLabel40.Values.Text = "Pen:"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel41.Location = New System.Drawing.Point(327, 263)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel41.Size = New System.Drawing.Size(54, 17)
        Me.KryptonLabel41.TabIndex = 14
        Me.KryptonLabel41.Text = "Pen Yds:"
        Me.KryptonLabel41.Values.ExtraText = ""
        Me.KryptonLabel41.Values.Image = Nothing
        Me.KryptonLabel41.Values.Text = "Pen Yds:"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel42.Location = New System.Drawing.Point(157, 188)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel42.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel42.TabIndex = 13
        Me.KryptonLabel42.Text = "FG Blk:"
        Me.KryptonLabel42.Values.ExtraText = ""
        Me.KryptonLabel42.Values.Image = Nothing
        Me.KryptonLabel42.Values.Text = "FG Blk:"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel58.Location = New System.Drawing.Point(157, 214)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel58.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel58.TabIndex = 12
        Me.KryptonLabel58.Text = "Blk Kck:"
        Me.KryptonLabel58.Values.ExtraText = ""
        Me.KryptonLabel58.Values.Image = Nothing
        Me.KryptonLabel58.Values.Text = "Blk Kck:"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
    End Sub
#End Region

End Class
