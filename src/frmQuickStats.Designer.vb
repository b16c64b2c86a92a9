Partial Class frmQuickStats
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuickStats))
		Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.pnlOffense = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblOffG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel82 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblOffPts = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblOffYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblOffPen = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblOffPenYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
		Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblRecAtt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecRec = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecYPC = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecYPG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecPAT = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecFD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecYAC = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecTD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRecDrops = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
		Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblRushAtt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushYPG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushYPA = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushTD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushPAT = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushLost = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushFum = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushFD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRushLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
		Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblPassAtt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassComp = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassPct = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassYPG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassYPA = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassRating = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassEff = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassTD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassPAT = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassFD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassInt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassSacks = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPassYL = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.pnlST = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblSTG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel80 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTFGPct = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPenYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPen = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPAT = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPATAtt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTFGLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTFG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTFGA = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTBlkKck = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTFGBlk = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPuntAvg = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPuntI20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPunts = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPuntYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPuntLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPRLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPRFC = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPRAvg = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPRYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTPR = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKR = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKRYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKRAvg = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKRLong = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.pnlDefense = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.lblDefG = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel81 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefTkl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefFF = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefFR = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefPenYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefPEn = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefFRTD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefFRY = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefSolo = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefAst = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefSacks = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefTFL = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefInt = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefIntTD = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblDefIntYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.pnlCheckBoxPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.btnDefense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnST = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnOffense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.Filter1 = New Filter
		Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
		Me.lblSTKOYds = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKO = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel85 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSTKOAvg = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel1.SuspendLayout()
		CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel2.SuspendLayout()
		CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup2.Panel.SuspendLayout()
		Me.KryptonGroup2.SuspendLayout()
		CType(Me.pnlOffense, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlOffense.SuspendLayout()
		CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonHeaderGroup2.Panel.SuspendLayout()
		Me.KryptonHeaderGroup2.SuspendLayout()
		CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel4.SuspendLayout()
		CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonHeaderGroup3.Panel.SuspendLayout()
		Me.KryptonHeaderGroup3.SuspendLayout()
		CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel5.SuspendLayout()
		CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonHeaderGroup1.Panel.SuspendLayout()
		Me.KryptonHeaderGroup1.SuspendLayout()
		CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel3.SuspendLayout()
		CType(Me.pnlST, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlST.SuspendLayout()
		CType(Me.pnlDefense, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlDefense.SuspendLayout()
		CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlCheckBoxPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'KryptonPanel1
		'
		Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
		Me.KryptonPanel1.Controls.Add(Me.Filter1)
		Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
		Me.KryptonPanel1.Name = "KryptonPanel1"
		Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
		Me.KryptonPanel1.Size = New System.Drawing.Size(625, 559)
		Me.KryptonPanel1.TabIndex = 48
		'
		'KryptonPanel2
		'
		Me.KryptonPanel2.Controls.Add(Me.KryptonGroup2)
		Me.KryptonPanel2.Controls.Add(Me.pnlCheckBoxPanel)
		Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonPanel2.Location = New System.Drawing.Point(0, 139)
		Me.KryptonPanel2.Name = "KryptonPanel2"
		Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
		Me.KryptonPanel2.Size = New System.Drawing.Size(625, 420)
		Me.KryptonPanel2.TabIndex = 3
		'
		'KryptonGroup2
		'
		Me.KryptonGroup2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
		Me.KryptonGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
		Me.KryptonGroup2.Location = New System.Drawing.Point(0, 29)
		Me.KryptonGroup2.Name = "KryptonGroup2"
		Me.KryptonGroup2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		'
		'KryptonGroup2.Panel
		'
		Me.KryptonGroup2.Panel.Controls.Add(Me.pnlOffense)
		Me.KryptonGroup2.Panel.Controls.Add(Me.pnlST)
		Me.KryptonGroup2.Panel.Controls.Add(Me.pnlDefense)
		Me.KryptonGroup2.Size = New System.Drawing.Size(625, 391)
		Me.KryptonGroup2.TabIndex = 9
		'
		'pnlOffense
		'
		Me.pnlOffense.Controls.Add(Me.lblOffG)
		Me.pnlOffense.Controls.Add(Me.KryptonLabel82)
		Me.pnlOffense.Controls.Add(Me.lblOffPts)
		Me.pnlOffense.Controls.Add(Me.lblOffYds)
		Me.pnlOffense.Controls.Add(Me.lblOffPen)
		Me.pnlOffense.Controls.Add(Me.KryptonLabel3)
		Me.pnlOffense.Controls.Add(Me.KryptonLabel2)
		Me.pnlOffense.Controls.Add(Me.lblOffPenYds)
		Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup2)
		Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup3)
		Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup1)
		Me.pnlOffense.Controls.Add(Me.KryptonLabel28)
		Me.pnlOffense.Controls.Add(Me.KryptonLabel27)
		Me.pnlOffense.Location = New System.Drawing.Point(511, 34)
		Me.pnlOffense.Name = "pnlOffense"
		Me.pnlOffense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.pnlOffense.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
		Me.pnlOffense.Size = New System.Drawing.Size(514, 222)
		Me.pnlOffense.TabIndex = 0
		'
		'lblOffG
		'
		Me.lblOffG.AutoSize = False
		Me.lblOffG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblOffG.Location = New System.Drawing.Point(60, 9)
		Me.lblOffG.Name = "lblOffG"
		Me.lblOffG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblOffG.Size = New System.Drawing.Size(49, 17)
		Me.lblOffG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblOffG.TabIndex = 56
		Me.lblOffG.Text = "0"
		Me.lblOffG.Values.ExtraText = ""
		Me.lblOffG.Values.Image = Nothing
		Me.lblOffG.Values.Text = "0"
		'
		'KryptonLabel82
		'
		Me.KryptonLabel82.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel82.Location = New System.Drawing.Point(3, 9)
		Me.KryptonLabel82.Name = "KryptonLabel82"
		Me.KryptonLabel82.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel82.Size = New System.Drawing.Size(22, 17)
		Me.KryptonLabel82.TabIndex = 55
		Me.KryptonLabel82.Text = "G:"
		Me.KryptonLabel82.Values.ExtraText = ""
		Me.KryptonLabel82.Values.Image = Nothing
		Me.KryptonLabel82.Values.Text = "G:"
		'
		'lblOffPts
		'
		Me.lblOffPts.AutoSize = False
		Me.lblOffPts.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblOffPts.Location = New System.Drawing.Point(60, 101)
		Me.lblOffPts.Name = "lblOffPts"
		Me.lblOffPts.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblOffPts.Size = New System.Drawing.Size(49, 17)
		Me.lblOffPts.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblOffPts.TabIndex = 54
		Me.lblOffPts.Text = "0"
		Me.lblOffPts.Values.ExtraText = ""
		Me.lblOffPts.Values.Image = Nothing
		Me.lblOffPts.Values.Text = "0"
		'
		'lblOffYds
		'
		Me.lblOffYds.AutoSize = False
		Me.lblOffYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblOffYds.Location = New System.Drawing.Point(60, 78)
		Me.lblOffYds.Name = "lblOffYds"
		Me.lblOffYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblOffYds.Size = New System.Drawing.Size(49, 17)
		Me.lblOffYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblOffYds.TabIndex = 53
		Me.lblOffYds.Text = "0"
		Me.lblOffYds.Values.ExtraText = ""
		Me.lblOffYds.Values.Image = Nothing
		Me.lblOffYds.Values.Text = "0"
		'
		'lblOffPen
		'
		Me.lblOffPen.AutoSize = False
		Me.lblOffPen.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblOffPen.Location = New System.Drawing.Point(60, 32)
		Me.lblOffPen.Name = "lblOffPen"
		Me.lblOffPen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblOffPen.Size = New System.Drawing.Size(49, 17)
		Me.lblOffPen.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblOffPen.TabIndex = 52
		Me.lblOffPen.Text = "0"
		Me.lblOffPen.Values.ExtraText = ""
		Me.lblOffPen.Values.Image = Nothing
		Me.lblOffPen.Values.Text = "0"
		'
		'KryptonLabel3
		'
		Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel3.Location = New System.Drawing.Point(3, 101)
		Me.KryptonLabel3.Name = "KryptonLabel3"
		Me.KryptonLabel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel3.Size = New System.Drawing.Size(29, 17)
		Me.KryptonLabel3.TabIndex = 51
		Me.KryptonLabel3.Text = "Pts:"
		Me.KryptonLabel3.Values.ExtraText = ""
		Me.KryptonLabel3.Values.Image = Nothing
		Me.KryptonLabel3.Values.Text = "Pts:"
		'
		'KryptonLabel2
		'
		Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel2.Location = New System.Drawing.Point(3, 78)
		Me.KryptonLabel2.Name = "KryptonLabel2"
		Me.KryptonLabel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel2.Size = New System.Drawing.Size(32, 17)
		Me.KryptonLabel2.TabIndex = 50
		Me.KryptonLabel2.Text = "Yds:"
		Me.KryptonLabel2.Values.ExtraText = ""
		Me.KryptonLabel2.Values.Image = Nothing
		Me.KryptonLabel2.Values.Text = "Yds:"
		'
		'lblOffPenYds
		'
		Me.lblOffPenYds.AutoSize = False
		Me.lblOffPenYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblOffPenYds.Location = New System.Drawing.Point(60, 55)
		Me.lblOffPenYds.Name = "lblOffPenYds"
		Me.lblOffPenYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblOffPenYds.Size = New System.Drawing.Size(49, 17)
		Me.lblOffPenYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblOffPenYds.TabIndex = 49
		Me.lblOffPenYds.Text = "0"
		Me.lblOffPenYds.Values.ExtraText = ""
		Me.lblOffPenYds.Values.Image = Nothing
		Me.lblOffPenYds.Values.Text = "0"
		'
		'KryptonHeaderGroup2
		'
		Me.KryptonHeaderGroup2.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
		Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
		Me.KryptonHeaderGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
		Me.KryptonHeaderGroup2.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
		Me.KryptonHeaderGroup2.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
		Me.KryptonHeaderGroup2.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
		Me.KryptonHeaderGroup2.HeaderVisiblePrimary = False
		Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(246, 6)
		Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
		Me.KryptonHeaderGroup2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		'
		'KryptonHeaderGroup2.Panel
		'
		Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonPanel4)
		Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(110, 375)
		Me.KryptonHeaderGroup2.TabIndex = 47
		Me.KryptonHeaderGroup2.Text = "Heading"
		Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
		Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Heading"
		Me.KryptonHeaderGroup2.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup2.ValuesPrimary.Image"), System.Drawing.Image)
		Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
		Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Receiving"
		Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
		'
		'KryptonPanel4
		'
		Me.KryptonPanel4.Controls.Add(Me.lblRecAtt)
		Me.KryptonPanel4.Controls.Add(Me.lblRecRec)
		Me.KryptonPanel4.Controls.Add(Me.lblRecYds)
		Me.KryptonPanel4.Controls.Add(Me.lblRecYPC)
		Me.KryptonPanel4.Controls.Add(Me.lblRecYPG)
		Me.KryptonPanel4.Controls.Add(Me.lblRecPAT)
		Me.KryptonPanel4.Controls.Add(Me.lblRecFD)
		Me.KryptonPanel4.Controls.Add(Me.lblRecLong)
		Me.KryptonPanel4.Controls.Add(Me.lblRecYAC)
		Me.KryptonPanel4.Controls.Add(Me.lblRecTD)
		Me.KryptonPanel4.Controls.Add(Me.lblRecDrops)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel12)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel11)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel26)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel14)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel23)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel24)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel25)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel63)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel62)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel61)
		Me.KryptonPanel4.Controls.Add(Me.KryptonLabel64)
		Me.KryptonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonPanel4.Location = New System.Drawing.Point(0, 0)
		Me.KryptonPanel4.Name = "KryptonPanel4"
		Me.KryptonPanel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
		Me.KryptonPanel4.Size = New System.Drawing.Size(108, 352)
		Me.KryptonPanel4.TabIndex = 0
		'
		'lblRecAtt
		'
		Me.lblRecAtt.AutoSize = False
		Me.lblRecAtt.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecAtt.Location = New System.Drawing.Point(56, 4)
		Me.lblRecAtt.Name = "lblRecAtt"
		Me.lblRecAtt.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecAtt.Size = New System.Drawing.Size(49, 17)
		Me.lblRecAtt.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecAtt.TabIndex = 60
		Me.lblRecAtt.Text = "0"
		Me.lblRecAtt.Values.ExtraText = ""
		Me.lblRecAtt.Values.Image = Nothing
		Me.lblRecAtt.Values.Text = "0"
		'
		'lblRecRec
		'
		Me.lblRecRec.AutoSize = False
		Me.lblRecRec.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecRec.Location = New System.Drawing.Point(56, 27)
		Me.lblRecRec.Name = "lblRecRec"
		Me.lblRecRec.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecRec.Size = New System.Drawing.Size(49, 17)
		Me.lblRecRec.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecRec.TabIndex = 59
		Me.lblRecRec.Text = "0"
		Me.lblRecRec.Values.ExtraText = ""
		Me.lblRecRec.Values.Image = Nothing
		Me.lblRecRec.Values.Text = "0"
		'
		'lblRecYds
		'
		Me.lblRecYds.AutoSize = False
		Me.lblRecYds.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecYds.Location = New System.Drawing.Point(56, 50)
		Me.lblRecYds.Name = "lblRecYds"
		Me.lblRecYds.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecYds.Size = New System.Drawing.Size(49, 17)
		Me.lblRecYds.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecYds.TabIndex = 58
		Me.lblRecYds.Text = "0"
		Me.lblRecYds.Values.ExtraText = ""
		Me.lblRecYds.Values.Image = Nothing
		Me.lblRecYds.Values.Text = "0"
		'
		'lblRecYPC
		'
		Me.lblRecYPC.AutoSize = False
		Me.lblRecYPC.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecYPC.Location = New System.Drawing.Point(56, 73)
		Me.lblRecYPC.Name = "lblRecYPC"
		Me.lblRecYPC.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecYPC.Size = New System.Drawing.Size(49, 17)
		Me.lblRecYPC.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecYPC.TabIndex = 57
		Me.lblRecYPC.Text = "0"
		Me.lblRecYPC.Values.ExtraText = ""
		Me.lblRecYPC.Values.Image = Nothing
		Me.lblRecYPC.Values.Text = "0"
		'
		'lblRecYPG
		'
		Me.lblRecYPG.AutoSize = False
		Me.lblRecYPG.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecYPG.Location = New System.Drawing.Point(56, 96)
		Me.lblRecYPG.Name = "lblRecYPG"
		Me.lblRecYPG.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecYPG.Size = New System.Drawing.Size(49, 17)
		Me.lblRecYPG.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecYPG.TabIndex = 56
		Me.lblRecYPG.Text = "0"
		Me.lblRecYPG.Values.ExtraText = ""
		Me.lblRecYPG.Values.Image = Nothing
		Me.lblRecYPG.Values.Text = "0"
		'
		'lblRecPAT
		'
		Me.lblRecPAT.AutoSize = False
		Me.lblRecPAT.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecPAT.Location = New System.Drawing.Point(56, 234)
		Me.lblRecPAT.Name = "lblRecPAT"
		Me.lblRecPAT.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecPAT.Size = New System.Drawing.Size(49, 17)
		Me.lblRecPAT.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecPAT.TabIndex = 55
		Me.lblRecPAT.Text = "0"
		Me.lblRecPAT.Values.ExtraText = ""
		Me.lblRecPAT.Values.Image = Nothing
		Me.lblRecPAT.Values.Text = "0"
		'
		'lblRecFD
		'
		Me.lblRecFD.AutoSize = False
		Me.lblRecFD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecFD.Location = New System.Drawing.Point(56, 211)
		Me.lblRecFD.Name = "lblRecFD"
		Me.lblRecFD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecFD.Size = New System.Drawing.Size(49, 17)
		Me.lblRecFD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecFD.TabIndex = 54
		Me.lblRecFD.Text = "0"
		Me.lblRecFD.Values.ExtraText = ""
		Me.lblRecFD.Values.Image = Nothing
		Me.lblRecFD.Values.Text = "0"
		'
		'lblRecLong
		'
		Me.lblRecLong.AutoSize = False
		Me.lblRecLong.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecLong.Location = New System.Drawing.Point(56, 119)
		Me.lblRecLong.Name = "lblRecLong"
		Me.lblRecLong.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecLong.Size = New System.Drawing.Size(49, 17)
		Me.lblRecLong.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecLong.TabIndex = 53
		Me.lblRecLong.Text = "0"
		Me.lblRecLong.Values.ExtraText = ""
		Me.lblRecLong.Values.Image = Nothing
		Me.lblRecLong.Values.Text = "0"
		'
		'lblRecYAC
		'
		Me.lblRecYAC.AutoSize = False
		Me.lblRecYAC.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecYAC.Location = New System.Drawing.Point(56, 142)
		Me.lblRecYAC.Name = "lblRecYAC"
		Me.lblRecYAC.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecYAC.Size = New System.Drawing.Size(49, 17)
		Me.lblRecYAC.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecYAC.TabIndex = 52
		Me.lblRecYAC.Text = "0"
		Me.lblRecYAC.Values.ExtraText = ""
		Me.lblRecYAC.Values.Image = Nothing
		Me.lblRecYAC.Values.Text = "0"
		'
		'lblRecTD
		'
		Me.lblRecTD.AutoSize = False
		Me.lblRecTD.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecTD.Location = New System.Drawing.Point(56, 165)
		Me.lblRecTD.Name = "lblRecTD"
		Me.lblRecTD.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecTD.Size = New System.Drawing.Size(49, 17)
		Me.lblRecTD.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecTD.TabIndex = 51
		Me.lblRecTD.Text = "0"
		Me.lblRecTD.Values.ExtraText = ""
		Me.lblRecTD.Values.Image = Nothing
		Me.lblRecTD.Values.Text = "0"
		'
		'lblRecDrops
		'
		Me.lblRecDrops.AutoSize = False
		Me.lblRecDrops.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblRecDrops.Location = New System.Drawing.Point(56, 188)
		Me.lblRecDrops.Name = "lblRecDrops"
		Me.lblRecDrops.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.lblRecDrops.Size = New System.Drawing.Size(49, 17)
		Me.lblRecDrops.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
		Me.lblRecDrops.TabIndex = 50
		Me.lblRecDrops.Text = "0"
		Me.lblRecDrops.Values.ExtraText = ""
		Me.lblRecDrops.Values.Image = Nothing
		Me.lblRecDrops.Values.Text = "0"
		'
		'KryptonLabel12
		'
		Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel12.Location = New System.Drawing.Point(5, 96)
		Me.KryptonLabel12.Name = "KryptonLabel12"
		Me.KryptonLabel12.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel12.Size = New System.Drawing.Size(35, 17)
		Me.KryptonLabel12.TabIndex = 26
		Me.KryptonLabel12.Text = "YPG:"
		Me.KryptonLabel12.Values.ExtraText = ""
		Me.KryptonLabel12.Values.Image = Nothing
		Me.KryptonLabel12.Values.Text = "YPG:"
		'
		'KryptonLabel11
		'
		Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel11.Location = New System.Drawing.Point(5, 73)
		Me.KryptonLabel11.Name = "KryptonLabel11"
		Me.KryptonLabel11.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel11.Size = New System.Drawing.Size(34, 17)
		Me.KryptonLabel11.TabIndex = 25
		Me.KryptonLabel11.Text = "YPC:"
		Me.KryptonLabel11.Values.ExtraText = ""
		Me.KryptonLabel11.Values.Image = Nothing
		Me.KryptonLabel11.Values.Text = "YPC:"
		'
		'KryptonLabel26
		'
		Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel26.Location = New System.Drawing.Point(5, 27)
		Me.KryptonLabel26.Name = "KryptonLabel26"
		Me.KryptonLabel26.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel26.Size = New System.Drawing.Size(32, 17)
		Me.KryptonLabel26.TabIndex = 12
		Me.KryptonLabel26.Text = "Rec:"
		Me.KryptonLabel26.Values.ExtraText = ""
		Me.KryptonLabel26.Values.Image = Nothing
		Me.KryptonLabel26.Values.Text = "Rec:"
		'
		'KryptonLabel14
		'
		Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel14.Location = New System.Drawing.Point(5, 165)
		Me.KryptonLabel14.Name = "KryptonLabel14"
		Me.KryptonLabel14.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel14.Size = New System.Drawing.Size(28, 17)
		Me.KryptonLabel14.TabIndex = 0
		Me.KryptonLabel14.Text = "TD:"
		Me.KryptonLabel14.Values.ExtraText = ""
		Me.KryptonLabel14.Values.Image = Nothing
		Me.KryptonLabel14.Values.Text = "TD:"
		'
		'KryptonLabel23
		'
		Me.KryptonLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel23.Location = New System.Drawing.Point(5, 142)
		Me.KryptonLabel23.Name = "KryptonLabel23"
		Me.KryptonLabel23.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel23.Size = New System.Drawing.Size(34, 17)
		Me.KryptonLabel23.TabIndex = 9
		Me.KryptonLabel23.Text = "YAC:"
		Me.KryptonLabel23.Values.ExtraText = ""
		Me.KryptonLabel23.Values.Image = Nothing
		Me.KryptonLabel23.Values.Text = "YAC:"
		'
		'KryptonLabel24
		'
		Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel24.Location = New System.Drawing.Point(5, 119)
		Me.KryptonLabel24.Name = "KryptonLabel24"
		Me.KryptonLabel24.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel24.Size = New System.Drawing.Size(39, 17)
		Me.KryptonLabel24.TabIndex = 10
		Me.KryptonLabel24.Text = "Long:"
		Me.KryptonLabel24.Values.ExtraText = ""
		Me.KryptonLabel24.Values.Image = Nothing
		Me.KryptonLabel24.Values.Text = "Long:"
		'
		'KryptonLabel25
		'
		Me.KryptonLabel25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel25.Location = New System.Drawing.Point(5, 50)
		Me.KryptonLabel25.Name = "KryptonLabel25"
		Me.KryptonLabel25.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel25.Size = New System.Drawing.Size(32, 17)
		Me.KryptonLabel25.TabIndex = 11
		Me.KryptonLabel25.Text = "Yds:"
		Me.KryptonLabel25.Values.ExtraText = ""
		Me.KryptonLabel25.Values.Image = Nothing
		Me.KryptonLabel25.Values.Text = "Yds:"
		'
		'KryptonLabel63
		'
		Me.KryptonLabel63.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel63.Location = New System.Drawing.Point(5, 211)
		Me.KryptonLabel63.Name = "KryptonLabel63"
		Me.KryptonLabel63.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel63.Size = New System.Drawing.Size(28, 17)
		Me.KryptonLabel63.TabIndex = 18
		Me.KryptonLabel63.Text = "FD:"
		Me.KryptonLabel63.Values.ExtraText = ""
		Me.KryptonLabel63.Values.Image = Nothing
		Me.KryptonLabel63.Values.Text = "FD:"
		'
		'KryptonLabel62
		'
		Me.KryptonLabel62.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel62.Location = New System.Drawing.Point(5, 4)
		Me.KryptonLabel62.Name = "KryptonLabel62"
		Me.KryptonLabel62.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
		Me.KryptonLabel62.Size = New System.Drawing.Size(29, 17)
		Me.KryptonLabel62.TabIndex = 22
		Me.KryptonLabel62.Text = "Att:"
		Me.KryptonLabel62.Values.ExtraText = ""
		Me.KryptonLabel62.Values.Image = Nothing
		Me.KryptonLabel62.Values.Text = "Att:"
		'
		'KryptonLabel61
		'
		Me.KryptonLabel61.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.KryptonLabel61.Location = New System.Drawing.Point(5, 188)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
End Class
