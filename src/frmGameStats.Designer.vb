Partial Class frmGameStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGameStats))
        Me.txtPassLong = New System.Windows.Forms.TextBox
        Me.txtPassFD = New System.Windows.Forms.TextBox
        Me.txtPenYds = New System.Windows.Forms.TextBox
        Me.txtRecRec = New System.Windows.Forms.TextBox
        Me.txtRecYds = New System.Windows.Forms.TextBox
        Me.txtRecLong = New System.Windows.Forms.TextBox
        Me.txtRecYAC = New System.Windows.Forms.TextBox
        Me.txtRecTD = New System.Windows.Forms.TextBox
        Me.txtPassAtt = New System.Windows.Forms.TextBox
        Me.txtPassComp = New System.Windows.Forms.TextBox
        Me.txtPassYds = New System.Windows.Forms.TextBox
        Me.txtPassTD = New System.Windows.Forms.TextBox
        Me.txtPassInt = New System.Windows.Forms.TextBox
        Me.txtPassSck = New System.Windows.Forms.TextBox
        Me.txtPen = New System.Windows.Forms.TextBox
        Me.cmbDefSacks = New System.Windows.Forms.ComboBox
        Me.txtDefSacks = New System.Windows.Forms.TextBox
        Me.txtDefSolo = New System.Windows.Forms.TextBox
        Me.txtDefAst = New System.Windows.Forms.TextBox
        Me.txtDefTFL = New System.Windows.Forms.TextBox
        Me.txtDefInt = New System.Windows.Forms.TextBox
        Me.txtDefIntYds = New System.Windows.Forms.TextBox
        Me.txtDefIntTD = New System.Windows.Forms.TextBox
        Me.txtDefFF = New System.Windows.Forms.TextBox
        Me.txtDefPenYds = New System.Windows.Forms.TextBox
        Me.txtDefPen = New System.Windows.Forms.TextBox
        Me.txtDefFR = New System.Windows.Forms.TextBox
        Me.txtSTPRFC = New System.Windows.Forms.TextBox
        Me.txtSTPRLong = New System.Windows.Forms.TextBox
        Me.txtSTPunts = New System.Windows.Forms.TextBox
        Me.txtSTKR = New System.Windows.Forms.TextBox
        Me.txtSTKRYds = New System.Windows.Forms.TextBox
        Me.txtSTKRLong = New System.Windows.Forms.TextBox
        Me.txtSTPR = New System.Windows.Forms.TextBox
        Me.txtSTPRYds = New System.Windows.Forms.TextBox
        Me.cmbGame = New System.Windows.Forms.ComboBox
        Me.cmbPlayer = New System.Windows.Forms.ComboBox
        Me.txtHome2 = New System.Windows.Forms.TextBox
        Me.txtHome3 = New System.Windows.Forms.TextBox
        Me.txtHome4 = New System.Windows.Forms.TextBox
        Me.txtHome1 = New System.Windows.Forms.TextBox
        Me.txtVisitor2 = New System.Windows.Forms.TextBox
        Me.txtVisitor3 = New System.Windows.Forms.TextBox
        Me.txtVisitor4 = New System.Windows.Forms.TextBox
        Me.txtVisitor1 = New System.Windows.Forms.TextBox
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.pnlST = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.txtSTKOYds = New System.Windows.Forms.TextBox
        Me.txtSTKO = New System.Windows.Forms.TextBox
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chkSTPlayed = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.txtSTPAT = New System.Windows.Forms.TextBox
        Me.txtSTPATAtt = New System.Windows.Forms.TextBox
        Me.txtSTFGLong = New System.Windows.Forms.TextBox
        Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtSTFGM = New System.Windows.Forms.TextBox
        Me.txtSTFGAtt = New System.Windows.Forms.TextBox
        Me.txtSTBK = New System.Windows.Forms.TextBox
        Me.txtSTFGBlk = New System.Windows.Forms.TextBox
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtSTPenYds = New System.Windows.Forms.TextBox
        Me.txtSTPen = New System.Windows.Forms.TextBox
        Me.txtSTPuntI20 = New System.Windows.Forms.TextBox
        Me.txtSTPuntYds = New System.Windows.Forms.TextBox
        Me.txtSTPuntLong = New System.Windows.Forms.TextBox
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlOffense = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtRecDrops = New System.Windows.Forms.TextBox
        Me.txtRecAtt = New System.Windows.Forms.TextBox
        Me.txtRecFD = New System.Windows.Forms.TextBox
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtRecPAT = New System.Windows.Forms.TextBox
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtRushPAT = New System.Windows.Forms.TextBox
        Me.txtRushAtt = New System.Windows.Forms.TextBox
        Me.txtRushLost = New System.Windows.Forms.TextBox
        Me.txtRushYds = New System.Windows.Forms.TextBox
        Me.txtRushFum = New System.Windows.Forms.TextBox
        Me.txtRushTD = New System.Windows.Forms.TextBox
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtRushLong = New System.Windows.Forms.TextBox
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtRushFD = New System.Windows.Forms.TextBox
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtPassPAT = New System.Windows.Forms.TextBox
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtSckYL = New System.Windows.Forms.TextBox
        Me.chkOffPlayed = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlDefense = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.chkDefPlayed = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.txtDefFumRecTD = New System.Windows.Forms.TextBox
        Me.txtDefFumRecYds = New System.Windows.Forms.TextBox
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
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlCheckBoxPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnDefense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnST = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnOffense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtVisitorOT = New System.Windows.Forms.TextBox
        Me.txtHomeOT = New System.Windows.Forms.TextBox
        Me.lblHomeScore = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblVisitorScore = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblHome = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblVisitor = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.pnlST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlST.SuspendLayout()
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
        CType(Me.pnlDefense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDefense.SuspendLayout()
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheckBoxPanel.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPassLong
        '
        Me.txtPassLong.Location = New System.Drawing.Point(58, 187)
        Me.txtPassLong.Name = "txtPassLong"
        Me.txtPassLong.Size = New System.Drawing.Size(49, 20)
        Me.txtPassLong.TabIndex = 10
        '
        'txtPassFD
        '
        Me.txtPassFD.Location = New System.Drawing.Point(58, 213)
        Me.txtPassFD.Name = "txtPassFD"
        Me.txtPassFD.Size = New System.Drawing.Size(49, 20)
        Me.txtPassFD.TabIndex = 11
        '
        'txtPenYds
        '
        Me.txtPenYds.Location = New System.Drawing.Point(66, 54)
        Me.txtPenYds.Name = "txtPenYds"
        Me.txtPenYds.Size = New System.Drawing.Size(49, 20)
        Me.txtPenYds.TabIndex = 2
        '
        'txtRecRec
        '
        Me.txtRecRec.Location = New System.Drawing.Point(48, 29)
        Me.txtRecRec.Name = "txtRecRec"
        Me.txtRecRec.Size = New System.Drawing.Size(49, 20)
        Me.txtRecRec.TabIndex = 14
        '
        'txtRecYds
        '
        Me.txtRecYds.Location = New System.Drawing.Point(48, 55)
        Me.txtRecYds.Name = "txtRecYds"
        Me.txtRecYds.Size = New System.Drawing.Size(49, 20)
        Me.txtRecYds.TabIndex = 15
        '
        'txtRecLong
        '
        Me.txtRecLong.Location = New System.Drawing.Point(48, 81)
        Me.txtRecLong.Name = "txtRecLong"
        Me.txtRecLong.Size = New System.Drawing.Size(49, 20)
        Me.txtRecLong.TabIndex = 16
        '
        'txtRecYAC
        '
        Me.txtRecYAC.Location = New System.Drawing.Point(48, 107)
        Me.txtRecYAC.Name = "txtRecYAC"
        Me.txtRecYAC.Size = New System.Drawing.Size(49, 20)
        Me.txtRecYAC.TabIndex = 17
        '
        'txtRecTD
        '
        Me.txtRecTD.Location = New System.Drawing.Point(48, 133)
        Me.txtRecTD.Name = "txtRecTD"
        Me.txtRecTD.Size = New System.Drawing.Size(49, 20)
        Me.txtRecTD.TabIndex = 18
        '
        'txtPassAtt
        '
        Me.txtPassAtt.Location = New System.Drawing.Point(58, 4)
        Me.txtPassAtt.Name = "txtPassAtt"
        Me.txtPassAtt.Size = New System.Drawing.Size(49, 20)
        Me.txtPassAtt.TabIndex = 3
        '
        'txtPassComp
        '
        Me.txtPassComp.Location = New System.Drawing.Point(58, 30)
        Me.txtPassComp.Name = "txtPassComp"
        Me.txtPassComp.Size = New System.Drawing.Size(49, 20)
        Me.txtPassComp.TabIndex = 4
        '
        'txtPassYds
        '
        Me.txtPassYds.Location = New System.Drawing.Point(58, 56)
        Me.txtPassYds.Name = "txtPassYds"
        Me.txtPassYds.Size = New System.Drawing.Size(49, 20)
        Me.txtPassYds.TabIndex = 5
        '
        'txtPassTD
        '
        Me.txtPassTD.Location = New System.Drawing.Point(58, 82)
        Me.txtPassTD.Name = "txtPassTD"
        Me.txtPassTD.Size = New System.Drawing.Size(49, 20)
        Me.txtPassTD.TabIndex = 6
        '
        'txtPassInt
        '
        Me.txtPassInt.Location = New System.Drawing.Point(58, 108)
        Me.txtPassInt.Name = "txtPassInt"
        Me.txtPassInt.Size = New System.Drawing.Size(49, 20)
        Me.txtPassInt.TabIndex = 7
        '
        'txtPassSck
        '
        Me.txtPassSck.Location = New System.Drawing.Point(58, 134)
        Me.txtPassSck.Name = "txtPassSck"
        Me.txtPassSck.Size = New System.Drawing.Size(49, 20)
        Me.txtPassSck.TabIndex = 8
        '
        'txtPen
        '
        Me.txtPen.Location = New System.Drawing.Point(66, 28)
        Me.txtPen.Name = "txtPen"
        Me.txtPen.Size = New System.Drawing.Size(49, 20)
        Me.txtPen.TabIndex = 1
        '
        'cmbDefSacks
        '
        Me.cmbDefSacks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefSacks.FormattingEnabled = True
        Me.cmbDefSacks.Items.AddRange(New Object() {"0", "5"})
        Me.cmbDefSacks.Location = New System.Drawing.Point(106, 79)
        Me.cmbDefSacks.Name = "cmbDefSacks"
        Me.cmbDefSacks.Size = New System.Drawing.Size(37, 21)
        Me.cmbDefSacks.TabIndex = 4
        '
        'txtDefSacks
        '
        Me.txtDefSacks.Location = New System.Drawing.Point(51, 80)
        Me.txtDefSacks.Name = "txtDefSacks"
        Me.txtDefSacks.Size = New System.Drawing.Size(49, 20)
        Me.txtDefSacks.TabIndex = 3
        '
        'txtDefSolo
        '
        Me.txtDefSolo.Location = New System.Drawing.Point(51, 28)
        Me.txtDefSolo.Name = "txtDefSolo"
        Me.txtDefSolo.Size = New System.Drawing.Size(49, 20)
        Me.txtDefSolo.TabIndex = 1
        '
        'txtDefAst
        '
        Me.txtDefAst.Location = New System.Drawing.Point(51, 54)
        Me.txtDefAst.Name = "txtDefAst"
        Me.txtDefAst.Size = New System.Drawing.Size(49, 20)
        Me.txtDefAst.TabIndex = 2
        '
        'txtDefTFL
        '
        Me.txtDefTFL.Location = New System.Drawing.Point(51, 106)
        Me.txtDefTFL.Name = "txtDefTFL"
        Me.txtDefTFL.Size = New System.Drawing.Size(49, 20)
        Me.txtDefTFL.TabIndex = 5
        '
        'txtDefInt
        '
        Me.txtDefInt.Location = New System.Drawing.Point(51, 132)
        Me.txtDefInt.Name = "txtDefInt"
        Me.txtDefInt.Size = New System.Drawing.Size(49, 20)
        Me.txtDefInt.TabIndex = 6
        '
        'txtDefIntYds
        '
        Me.txtDefIntYds.Location = New System.Drawing.Point(51, 158)
        Me.txtDefIntYds.Name = "txtDefIntYds"
        Me.txtDefIntYds.Size = New System.Drawing.Size(49, 20)
        Me.txtDefIntYds.TabIndex = 7
        '
        'txtDefIntTD
        '
        Me.txtDefIntTD.Location = New System.Drawing.Point(51, 184)
        Me.txtDefIntTD.Name = "txtDefIntTD"
        Me.txtDefIntTD.Size = New System.Drawing.Size(49, 20)
        Me.txtDefIntTD.TabIndex = 8
        '
        'txtDefFF
        '
        Me.txtDefFF.Location = New System.Drawing.Point(229, 28)
        Me.txtDefFF.Name = "txtDefFF"
        Me.txtDefFF.Size = New System.Drawing.Size(49, 20)
        Me.txtDefFF.TabIndex = 9
        '
        'txtDefPenYds
        '
        Me.txtDefPenYds.Location = New System.Drawing.Point(229, 158)
        Me.txtDefPenYds.Name = "txtDefPenYds"
        Me.txtDefPenYds.Size = New System.Drawing.Size(49, 20)
        Me.txtDefPenYds.TabIndex = 14
        '
        'txtDefPen
        '
        Me.txtDefPen.Location = New System.Drawing.Point(229, 132)
        Me.txtDefPen.Name = "txtDefPen"
        Me.txtDefPen.Size = New System.Drawing.Size(49, 20)
        Me.txtDefPen.TabIndex = 13
        '
        'txtDefFR
        '
        Me.txtDefFR.Location = New System.Drawing.Point(229, 54)
        Me.txtDefFR.Name = "txtDefFR"
        Me.txtDefFR.Size = New System.Drawing.Size(49, 20)
        Me.txtDefFR.TabIndex = 10
        '
        'txtSTPRFC
        '
        Me.txtSTPRFC.Location = New System.Drawing.Point(59, 159)
        Me.txtSTPRFC.Name = "txtSTPRFC"
        Me.txtSTPRFC.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPRFC.TabIndex = 6
        '
        'txtSTPRLong
        '
        Me.txtSTPRLong.Location = New System.Drawing.Point(59, 185)
        Me.txtSTPRLong.Name = "txtSTPRLong"
        Me.txtSTPRLong.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPRLong.TabIndex = 7
        '
        'txtSTPunts
        '
        Me.txtSTPunts.Location = New System.Drawing.Point(59, 211)
        Me.txtSTPunts.Name = "txtSTPunts"
        Me.txtSTPunts.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPunts.TabIndex = 8
        '
        'txtSTKR
        '
        Me.txtSTKR.Location = New System.Drawing.Point(59, 29)
        Me.txtSTKR.Name = "txtSTKR"
        Me.txtSTKR.Size = New System.Drawing.Size(49, 20)
        Me.txtSTKR.TabIndex = 1
        '
        'txtSTKRYds
        '
        Me.txtSTKRYds.Location = New System.Drawing.Point(59, 55)
        Me.txtSTKRYds.Name = "txtSTKRYds"
        Me.txtSTKRYds.Size = New System.Drawing.Size(49, 20)
        Me.txtSTKRYds.TabIndex = 2
        '
        'txtSTKRLong
        '
        Me.txtSTKRLong.Location = New System.Drawing.Point(59, 81)
        Me.txtSTKRLong.Name = "txtSTKRLong"
        Me.txtSTKRLong.Size = New System.Drawing.Size(49, 20)
        Me.txtSTKRLong.TabIndex = 3
        '
        'txtSTPR
        '
        Me.txtSTPR.Location = New System.Drawing.Point(59, 107)
        Me.txtSTPR.Name = "txtSTPR"
        Me.txtSTPR.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPR.TabIndex = 4
        '
        'txtSTPRYds
        '
        Me.txtSTPRYds.Location = New System.Drawing.Point(59, 133)
        Me.txtSTPRYds.Name = "txtSTPRYds"
        Me.txtSTPRYds.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPRYds.TabIndex = 5
        '
        'cmbGame
        '
        Me.cmbGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGame.FormattingEnabled = True
        Me.cmbGame.Location = New System.Drawing.Point(51, 3)
        Me.cmbGame.Name = "cmbGame"
        Me.cmbGame.Size = New System.Drawing.Size(215, 21)
        Me.cmbGame.TabIndex = 0
        '
        'cmbPlayer
        '
        Me.cmbPlayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlayer.FormattingEnabled = True
        Me.cmbPlayer.Location = New System.Drawing.Point(52, 30)
        Me.cmbPlayer.Name = "cmbPlayer"
        Me.cmbPlayer.Size = New System.Drawing.Size(215, 21)
        Me.cmbPlayer.TabIndex = 1
        '
        'txtHome2
        '
        Me.txtHome2.Location = New System.Drawing.Point(181, 55)
        Me.txtHome2.MaxLength = 3
        Me.txtHome2.Name = "txtHome2"
        Me.txtHome2.Size = New System.Drawing.Size(28, 20)
        Me.txtHome2.TabIndex = 6
        '
        'txtHome3
        '
        Me.txtHome3.Location = New System.Drawing.Point(215, 55)
        Me.txtHome3.MaxLength = 3
        Me.txtHome3.Name = "txtHome3"
        Me.txtHome3.Size = New System.Drawing.Size(28, 20)
        Me.txtHome3.TabIndex = 7
        '
        'txtHome4
        '
        Me.txtHome4.Location = New System.Drawing.Point(249, 55)
        Me.txtHome4.MaxLength = 3
        Me.txtHome4.Name = "txtHome4"
        Me.txtHome4.Size = New System.Drawing.Size(28, 20)
        Me.txtHome4.TabIndex = 8
        '
        'txtHome1
        '
        Me.txtHome1.Location = New System.Drawing.Point(147, 55)
        Me.txtHome1.MaxLength = 3
        Me.txtHome1.Name = "txtHome1"
        Me.txtHome1.Size = New System.Drawing.Size(28, 20)
        Me.txtHome1.TabIndex = 5
        '
        'txtVisitor2
        '
        Me.txtVisitor2.Location = New System.Drawing.Point(181, 29)
        Me.txtVisitor2.MaxLength = 3
        Me.txtVisitor2.Name = "txtVisitor2"
        Me.txtVisitor2.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor2.TabIndex = 1
        '
        'txtVisitor3
        '
        Me.txtVisitor3.Location = New System.Drawing.Point(215, 29)
        Me.txtVisitor3.MaxLength = 3
        Me.txtVisitor3.Name = "txtVisitor3"
        Me.txtVisitor3.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor3.TabIndex = 2
        '
        'txtVisitor4
        '
        Me.txtVisitor4.Location = New System.Drawing.Point(249, 29)
        Me.txtVisitor4.MaxLength = 3
        Me.txtVisitor4.Name = "txtVisitor4"
        Me.txtVisitor4.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor4.TabIndex = 3
        '
        'txtVisitor1
        '
        Me.txtVisitor1.Location = New System.Drawing.Point(147, 29)
        Me.txtVisitor1.MaxLength = 3
        Me.txtVisitor1.Name = "txtVisitor1"
        Me.txtVisitor1.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cmbGame)
        Me.KryptonPanel1.Controls.Add(Me.cmbPlayer)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(494, 507)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonGroup2)
        Me.KryptonPanel2.Controls.Add(Me.pnlCheckBoxPanel)
        Me.KryptonPanel2.Location = New System.Drawing.Point(9, 169)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel2.Size = New System.Drawing.Size(478, 326)
        Me.KryptonPanel2.TabIndex = 2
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
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlST)
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlOffense)
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlDefense)
        Me.KryptonGroup2.Size = New System.Drawing.Size(478, 297)
        Me.KryptonGroup2.TabIndex = 9
        '
        'pnlST
        '
        Me.pnlST.Controls.Add(Me.txtSTKOYds)
        Me.pnlST.Controls.Add(Me.txtSTKO)
        Me.pnlST.Controls.Add(Me.KryptonLabel9)
        Me.pnlST.Controls.Add(Me.KryptonLabel10)
        Me.pnlST.Controls.Add(Me.chkSTPlayed)
        Me.pnlST.Controls.Add(Me.txtSTPAT)
        Me.pnlST.Controls.Add(Me.txtSTPATAtt)
        Me.pnlST.Controls.Add(Me.txtSTFGLong)
        Me.pnlST.Controls.Add(Me.KryptonLabel73)
        Me.pnlST.Controls.Add(Me.KryptonLabel74)
        Me.pnlST.Controls.Add(Me.KryptonLabel75)
        Me.pnlST.Controls.Add(Me.KryptonLabel76)
        Me.pnlST.Controls.Add(Me.txtSTFGM)
        Me.pnlST.Controls.Add(Me.txtSTFGAtt)
        Me.pnlST.Controls.Add(Me.txtSTBK)
        Me.pnlST.Controls.Add(Me.txtSTFGBlk)
        Me.pnlST.Controls.Add(Me.KryptonLabel37)
        Me.pnlST.Controls.Add(Me.KryptonLabel38)
        Me.pnlST.Controls.Add(Me.KryptonLabel39)
        Me.pnlST.Controls.Add(Me.KryptonLabel40)
        Me.pnlST.Controls.Add(Me.KryptonLabel41)
        Me.pnlST.Controls.Add(Me.KryptonLabel42)
        Me.pnlST.Controls.Add(Me.KryptonLabel58)
        Me.pnlST.Controls.Add(Me.txtSTPenYds)
        Me.pnlST.Controls.Add(Me.txtSTPen)
        Me.pnlST.Controls.Add(Me.txtSTPuntI20)
        Me.pnlST.Controls.Add(Me.txtSTPuntYds)
        Me.pnlST.Controls.Add(Me.txtSTPuntLong)
        Me.pnlST.Controls.Add(Me.KryptonLabel60)
        Me.pnlST.Controls.Add(Me.txtSTPunts)
        Me.pnlST.Controls.Add(Me.txtSTPRLong)
        Me.pnlST.Controls.Add(Me.txtSTPRFC)
        Me.pnlST.Controls.Add(Me.KryptonLabel56)
        Me.pnlST.Controls.Add(Me.KryptonLabel55)
        Me.pnlST.Controls.Add(Me.KryptonLabel54)
        Me.pnlST.Controls.Add(Me.KryptonLabel53)
        Me.pnlST.Controls.Add(Me.KryptonLabel52)
        Me.pnlST.Controls.Add(Me.KryptonLabel51)
        Me.pnlST.Controls.Add(Me.KryptonLabel50)
        Me.pnlST.Controls.Add(Me.txtSTPRYds)
        Me.pnlST.Controls.Add(Me.txtSTPR)
        Me.pnlST.Controls.Add(Me.txtSTKRLong)
        Me.pnlST.Controls.Add(Me.txtSTKRYds)
        Me.pnlST.Controls.Add(Me.txtSTKR)
        Me.pnlST.Controls.Add(Me.KryptonLabel49)
        Me.pnlST.Location = New System.Drawing.Point(18, 14)
        Me.pnlST.Name = "pnlST"
        Me.pnlST.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlST.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlST.Size = New System.Drawing.Size(423, 243)
        Me.pnlST.TabIndex = 1
        '
        'txtSTKOYds
        '
        Me.txtSTKOYds.Location = New System.Drawing.Point(354, 159)
        Me.txtSTKOYds.Name = "txtSTKOYds"
        Me.txtSTKOYds.Size = New System.Drawing.Size(49, 20)
        Me.txtSTKOYds.TabIndex = 22
        '
        'txtSTKO
        '
        Me.txtSTKO.Location = New System.Drawing.Point(354, 133)
        Me.txtSTKO.Name = "txtSTKO"
        Me.txtSTKO.Size = New System.Drawing.Size(49, 20)
        Me.txtSTKO.TabIndex = 21
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel9.Location = New System.Drawing.Point(297, 159)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel9.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel9.TabIndex = 35
        Me.KryptonLabel9.Text = "KO Yds:"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "KO Yds:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel10.Location = New System.Drawing.Point(297, 133)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel10.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel10.TabIndex = 34
        Me.KryptonLabel10.Text = "KO:"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "KO:"
        '
        'chkSTPlayed
        '
        Me.chkSTPlayed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkSTPlayed.Location = New System.Drawing.Point(3, 6)
        Me.chkSTPlayed.Name = "chkSTPlayed"
        Me.chkSTPlayed.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.chkSTPlayed.Size = New System.Drawing.Size(131, 17)
        Me.chkSTPlayed.TabIndex = 0
        Me.chkSTPlayed.Text = "Played Special Teams"
        Me.chkSTPlayed.Values.ExtraText = ""
        Me.chkSTPlayed.Values.Image = Nothing
        Me.chkSTPlayed.Values.Text = "Played Special Teams"
        '
        'txtSTPAT
        '
        Me.txtSTPAT.Location = New System.Drawing.Point(354, 107)
        Me.txtSTPAT.Name = "txtSTPAT"
        Me.txtSTPAT.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPAT.TabIndex = 20
        '
        'txtSTPATAtt
        '
        Me.txtSTPATAtt.Location = New System.Drawing.Point(354, 81)
        Me.txtSTPATAtt.Name = "txtSTPATAtt"
        Me.txtSTPATAtt.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPATAtt.TabIndex = 19
        '
        'txtSTFGLong
        '
        Me.txtSTFGLong.Location = New System.Drawing.Point(354, 55)
        Me.txtSTFGLong.Name = "txtSTFGLong"
        Me.txtSTFGLong.Size = New System.Drawing.Size(49, 20)
        Me.txtSTFGLong.TabIndex = 18
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel73.Location = New System.Drawing.Point(297, 107)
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
        Me.KryptonLabel74.Location = New System.Drawing.Point(297, 29)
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
        Me.KryptonLabel75.Location = New System.Drawing.Point(297, 55)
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
        Me.KryptonLabel76.Location = New System.Drawing.Point(297, 81)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel76.Size = New System.Drawing.Size(52, 17)
        Me.KryptonLabel76.TabIndex = 26
        Me.KryptonLabel76.Text = "PAT Att:"
        Me.KryptonLabel76.Values.ExtraText = ""
        Me.KryptonLabel76.Values.Image = Nothing
        Me.KryptonLabel76.Values.Text = "PAT Att:"
        '
        'txtSTFGM
        '
        Me.txtSTFGM.Location = New System.Drawing.Point(354, 29)
        Me.txtSTFGM.Name = "txtSTFGM"
        Me.txtSTFGM.Size = New System.Drawing.Size(49, 20)
        Me.txtSTFGM.TabIndex = 17
        '
        'txtSTFGAtt
        '
        Me.txtSTFGAtt.Location = New System.Drawing.Point(213, 211)
        Me.txtSTFGAtt.Name = "txtSTFGAtt"
        Me.txtSTFGAtt.Size = New System.Drawing.Size(49, 20)
        Me.txtSTFGAtt.TabIndex = 16
        '
        'txtSTBK
        '
        Me.txtSTBK.Location = New System.Drawing.Point(213, 185)
        Me.txtSTBK.Name = "txtSTBK"
        Me.txtSTBK.Size = New System.Drawing.Size(49, 20)
        Me.txtSTBK.TabIndex = 15
        '
        'txtSTFGBlk
        '
        Me.txtSTFGBlk.Location = New System.Drawing.Point(213, 159)
        Me.txtSTFGBlk.Name = "txtSTFGBlk"
        Me.txtSTFGBlk.Size = New System.Drawing.Size(49, 20)
        Me.txtSTFGBlk.TabIndex = 14
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel37.Location = New System.Drawing.Point(148, 211)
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
        Me.KryptonLabel38.Location = New System.Drawing.Point(148, 55)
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
        Me.KryptonLabel39.Location = New System.Drawing.Point(148, 81)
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
        Me.KryptonLabel40.Location = New System.Drawing.Point(148, 107)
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
        Me.KryptonLabel41.Location = New System.Drawing.Point(148, 133)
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
        Me.KryptonLabel42.Location = New System.Drawing.Point(148, 159)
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
        Me.KryptonLabel58.Location = New System.Drawing.Point(148, 185)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel58.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel58.TabIndex = 12
        Me.KryptonLabel58.Text = "Blk Kck:"
        Me.KryptonLabel58.Values.ExtraText = ""
        Me.KryptonLabel58.Values.Image = Nothing
        Me.KryptonLabel58.Values.Text = "Blk Kck:"
        '
        'txtSTPenYds
        '
        Me.txtSTPenYds.Location = New System.Drawing.Point(213, 133)
        Me.txtSTPenYds.Name = "txtSTPenYds"
        Me.txtSTPenYds.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPenYds.TabIndex = 13
        '
        'txtSTPen
        '
        Me.txtSTPen.Location = New System.Drawing.Point(213, 107)
        Me.txtSTPen.Name = "txtSTPen"
        Me.txtSTPen.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPen.TabIndex = 12
        '
        'txtSTPuntI20
        '
        Me.txtSTPuntI20.Location = New System.Drawing.Point(213, 81)
        Me.txtSTPuntI20.Name = "txtSTPuntI20"
        Me.txtSTPuntI20.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPuntI20.TabIndex = 11
        '
        'txtSTPuntYds
        '
        Me.txtSTPuntYds.Location = New System.Drawing.Point(213, 55)
        Me.txtSTPuntYds.Name = "txtSTPuntYds"
        Me.txtSTPuntYds.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPuntYds.TabIndex = 10
        '
        'txtSTPuntLong
        '
        Me.txtSTPuntLong.Location = New System.Drawing.Point(213, 29)
        Me.txtSTPuntLong.Name = "txtSTPuntLong"
        Me.txtSTPuntLong.Size = New System.Drawing.Size(49, 20)
        Me.txtSTPuntLong.TabIndex = 9
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel60.Location = New System.Drawing.Point(148, 29)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel60.Size = New System.Drawing.Size(65, 17)
        Me.KryptonLabel60.TabIndex = 11
        Me.KryptonLabel60.Text = "Punt Long:"
        Me.KryptonLabel60.Values.ExtraText = ""
        Me.KryptonLabel60.Values.Image = Nothing
        Me.KryptonLabel60.Values.Text = "Punt Long:"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel56.Location = New System.Drawing.Point(1, 211)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel56.Size = New System.Drawing.Size(37, 17)
        Me.KryptonLabel56.TabIndex = 7
        Me.KryptonLabel56.Text = "Punt:"
        Me.KryptonLabel56.Values.ExtraText = ""
        Me.KryptonLabel56.Values.Image = Nothing
        Me.KryptonLabel56.Values.Text = "Punt:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel55.Location = New System.Drawing.Point(1, 55)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel55.Size = New System.Drawing.Size(49, 17)
        Me.KryptonLabel55.TabIndex = 6
        Me.KryptonLabel55.Text = "KR Yds:"
        Me.KryptonLabel55.Values.ExtraText = ""
        Me.KryptonLabel55.Values.Image = Nothing
        Me.KryptonLabel55.Values.Text = "KR Yds:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel54.Location = New System.Drawing.Point(1, 81)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel54.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel54.TabIndex = 5
        Me.KryptonLabel54.Text = "KR Long:"
        Me.KryptonLabel54.Values.ExtraText = ""
        Me.KryptonLabel54.Values.Image = Nothing
        Me.KryptonLabel54.Values.Text = "KR Long:"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel53.Location = New System.Drawing.Point(1, 107)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel53.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel53.TabIndex = 4
        Me.KryptonLabel53.Text = "PR:"
        Me.KryptonLabel53.Values.ExtraText = ""
        Me.KryptonLabel53.Values.Image = Nothing
        Me.KryptonLabel53.Values.Text = "PR:"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel52.Location = New System.Drawing.Point(1, 133)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel52.Size = New System.Drawing.Size(49, 17)
        Me.KryptonLabel52.TabIndex = 3
        Me.KryptonLabel52.Text = "PR Yds:"
        Me.KryptonLabel52.Values.ExtraText = ""
        Me.KryptonLabel52.Values.Image = Nothing
        Me.KryptonLabel52.Values.Text = "PR Yds:"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel51.Location = New System.Drawing.Point(1, 159)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel51.Size = New System.Drawing.Size(44, 17)
        Me.KryptonLabel51.TabIndex = 2
        Me.KryptonLabel51.Text = "PR FC:"
        Me.KryptonLabel51.Values.ExtraText = ""
        Me.KryptonLabel51.Values.Image = Nothing
        Me.KryptonLabel51.Values.Text = "PR FC:"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel50.Location = New System.Drawing.Point(1, 185)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel50.Size = New System.Drawing.Size(55, 17)
        Me.KryptonLabel50.TabIndex = 1
        Me.KryptonLabel50.Text = "PR Long:"
        Me.KryptonLabel50.Values.ExtraText = ""
        Me.KryptonLabel50.Values.Image = Nothing
        Me.KryptonLabel50.Values.Text = "PR Long:"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel49.Location = New System.Drawing.Point(1, 29)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel49.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel49.TabIndex = 0
        Me.KryptonLabel49.Text = "KR:"
        Me.KryptonLabel49.Values.ExtraText = ""
        Me.KryptonLabel49.Values.Image = Nothing
        Me.KryptonLabel49.Values.Text = "KR:"
        '
        'pnlOffense
        '
        Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup2)
        Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup3)
        Me.pnlOffense.Controls.Add(Me.KryptonHeaderGroup1)
        Me.pnlOffense.Controls.Add(Me.chkOffPlayed)
        Me.pnlOffense.Controls.Add(Me.KryptonLabel28)
        Me.pnlOffense.Controls.Add(Me.KryptonLabel27)
        Me.pnlOffense.Controls.Add(Me.txtPenYds)
        Me.pnlOffense.Controls.Add(Me.txtPen)
        Me.pnlOffense.Location = New System.Drawing.Point(145, 80)
        Me.pnlOffense.Name = "pnlOffense"
        Me.pnlOffense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlOffense.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlOffense.Size = New System.Drawing.Size(316, 208)
        Me.pnlOffense.TabIndex = 0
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
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(245, 3)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        Me.KryptonHeaderGroup2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonPanel4)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(110, 285)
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
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel26)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel14)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel23)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel24)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel25)
        Me.KryptonPanel4.Controls.Add(Me.txtRecRec)
        Me.KryptonPanel4.Controls.Add(Me.txtRecYds)
        Me.KryptonPanel4.Controls.Add(Me.txtRecLong)
        Me.KryptonPanel4.Controls.Add(Me.txtRecYAC)
        Me.KryptonPanel4.Controls.Add(Me.txtRecTD)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel63)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel62)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel61)
        Me.KryptonPanel4.Controls.Add(Me.txtRecDrops)
        Me.KryptonPanel4.Controls.Add(Me.txtRecAtt)
        Me.KryptonPanel4.Controls.Add(Me.txtRecFD)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel64)
        Me.KryptonPanel4.Controls.Add(Me.txtRecPAT)
        Me.KryptonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel4.Size = New System.Drawing.Size(108, 262)
        Me.KryptonPanel4.TabIndex = 0
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel26.Location = New System.Drawing.Point(5, 29)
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
        Me.KryptonLabel14.Location = New System.Drawing.Point(5, 133)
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
        Me.KryptonLabel23.Location = New System.Drawing.Point(5, 107)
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
        Me.KryptonLabel24.Location = New System.Drawing.Point(5, 81)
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
        Me.KryptonLabel25.Location = New System.Drawing.Point(5, 55)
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
        Me.KryptonLabel63.Location = New System.Drawing.Point(5, 185)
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
        Me.KryptonLabel62.Location = New System.Drawing.Point(5, 3)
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
        Me.KryptonLabel61.Location = New System.Drawing.Point(5, 159)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel61.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel61.TabIndex = 23
        Me.KryptonLabel61.Text = "Drops:"
        Me.KryptonLabel61.Values.ExtraText = ""
        Me.KryptonLabel61.Values.Image = Nothing
        Me.KryptonLabel61.Values.Text = "Drops:"
        '
        'txtRecDrops
        '
        Me.txtRecDrops.Location = New System.Drawing.Point(48, 159)
        Me.txtRecDrops.Name = "txtRecDrops"
        Me.txtRecDrops.Size = New System.Drawing.Size(49, 20)
        Me.txtRecDrops.TabIndex = 19
        '
        'txtRecAtt
        '
        Me.txtRecAtt.Location = New System.Drawing.Point(48, 3)
        Me.txtRecAtt.Name = "txtRecAtt"
        Me.txtRecAtt.Size = New System.Drawing.Size(49, 20)
        Me.txtRecAtt.TabIndex = 13
        '
        'txtRecFD
        '
        Me.txtRecFD.Location = New System.Drawing.Point(48, 185)
        Me.txtRecFD.Name = "txtRecFD"
        Me.txtRecFD.Size = New System.Drawing.Size(49, 20)
        Me.txtRecFD.TabIndex = 20
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel64.Location = New System.Drawing.Point(5, 211)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel64.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel64.TabIndex = 24
        Me.KryptonLabel64.Text = "PAT:"
        Me.KryptonLabel64.Values.ExtraText = ""
        Me.KryptonLabel64.Values.Image = Nothing
        Me.KryptonLabel64.Values.Text = "PAT:"
        '
        'txtRecPAT
        '
        Me.txtRecPAT.Location = New System.Drawing.Point(48, 211)
        Me.txtRecPAT.Name = "txtRecPAT"
        Me.txtRecPAT.Size = New System.Drawing.Size(49, 20)
        Me.txtRecPAT.TabIndex = 21
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup3.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup3.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup3.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup3.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(355, 3)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        Me.KryptonHeaderGroup3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonPanel5)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(114, 285)
        Me.KryptonHeaderGroup3.TabIndex = 48
        Me.KryptonHeaderGroup3.Text = "Heading"
        Me.KryptonHeaderGroup3.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup3.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup3.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Rushing"
        Me.KryptonHeaderGroup3.ValuesSecondary.Image = Nothing
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel68)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel72)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel71)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel70)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel69)
        Me.KryptonPanel5.Controls.Add(Me.txtRushPAT)
        Me.KryptonPanel5.Controls.Add(Me.txtRushAtt)
        Me.KryptonPanel5.Controls.Add(Me.txtRushLost)
        Me.KryptonPanel5.Controls.Add(Me.txtRushYds)
        Me.KryptonPanel5.Controls.Add(Me.txtRushFum)
        Me.KryptonPanel5.Controls.Add(Me.txtRushTD)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel65)
        Me.KryptonPanel5.Controls.Add(Me.txtRushLong)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel66)
        Me.KryptonPanel5.Controls.Add(Me.txtRushFD)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel67)
        Me.KryptonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel5.Size = New System.Drawing.Size(112, 262)
        Me.KryptonPanel5.TabIndex = 0
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel68.Location = New System.Drawing.Point(5, 4)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel68.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel68.TabIndex = 35
        Me.KryptonLabel68.Text = "Att:"
        Me.KryptonLabel68.Values.ExtraText = ""
        Me.KryptonLabel68.Values.Image = Nothing
        Me.KryptonLabel68.Values.Text = "Att:"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel72.Location = New System.Drawing.Point(5, 108)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel72.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel72.TabIndex = 26
        Me.KryptonLabel72.Text = "FD:"
        Me.KryptonLabel72.Values.ExtraText = ""
        Me.KryptonLabel72.Values.Image = Nothing
        Me.KryptonLabel72.Values.Text = "FD:"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel71.Location = New System.Drawing.Point(5, 82)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel71.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel71.TabIndex = 32
        Me.KryptonLabel71.Text = "Long:"
        Me.KryptonLabel71.Values.ExtraText = ""
        Me.KryptonLabel71.Values.Image = Nothing
        Me.KryptonLabel71.Values.Text = "Long:"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel70.Location = New System.Drawing.Point(5, 56)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel70.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel70.TabIndex = 33
        Me.KryptonLabel70.Text = "TD:"
        Me.KryptonLabel70.Values.ExtraText = ""
        Me.KryptonLabel70.Values.Image = Nothing
        Me.KryptonLabel70.Values.Text = "TD:"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel69.Location = New System.Drawing.Point(5, 30)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel69.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel69.TabIndex = 34
        Me.KryptonLabel69.Text = "Yds:"
        Me.KryptonLabel69.Values.ExtraText = ""
        Me.KryptonLabel69.Values.Image = Nothing
        Me.KryptonLabel69.Values.Text = "Yds:"
        '
        'txtRushPAT
        '
        Me.txtRushPAT.Location = New System.Drawing.Point(47, 186)
        Me.txtRushPAT.Name = "txtRushPAT"
        Me.txtRushPAT.Size = New System.Drawing.Size(49, 20)
        Me.txtRushPAT.TabIndex = 29
        '
        'txtRushAtt
        '
        Me.txtRushAtt.Location = New System.Drawing.Point(47, 4)
        Me.txtRushAtt.Name = "txtRushAtt"
        Me.txtRushAtt.Size = New System.Drawing.Size(49, 20)
        Me.txtRushAtt.TabIndex = 22
        '
        'txtRushLost
        '
        Me.txtRushLost.Location = New System.Drawing.Point(47, 160)
        Me.txtRushLost.Name = "txtRushLost"
        Me.txtRushLost.Size = New System.Drawing.Size(49, 20)
        Me.txtRushLost.TabIndex = 28
        '
        'txtRushYds
        '
        Me.txtRushYds.Location = New System.Drawing.Point(47, 30)
        Me.txtRushYds.Name = "txtRushYds"
        Me.txtRushYds.Size = New System.Drawing.Size(49, 20)
        Me.txtRushYds.TabIndex = 23
        '
        'txtRushFum
        '
        Me.txtRushFum.Location = New System.Drawing.Point(47, 134)
        Me.txtRushFum.Name = "txtRushFum"
        Me.txtRushFum.Size = New System.Drawing.Size(49, 20)
        Me.txtRushFum.TabIndex = 27
        '
        'txtRushTD
        '
        Me.txtRushTD.Location = New System.Drawing.Point(47, 56)
        Me.txtRushTD.Name = "txtRushTD"
        Me.txtRushTD.Size = New System.Drawing.Size(49, 20)
        Me.txtRushTD.TabIndex = 24
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel65.Location = New System.Drawing.Point(5, 134)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel65.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel65.TabIndex = 41
        Me.KryptonLabel65.Text = "Fum:"
        Me.KryptonLabel65.Values.ExtraText = ""
        Me.KryptonLabel65.Values.Image = Nothing
        Me.KryptonLabel65.Values.Text = "Fum:"
        '
        'txtRushLong
        '
        Me.txtRushLong.Location = New System.Drawing.Point(47, 82)
        Me.txtRushLong.Name = "txtRushLong"
        Me.txtRushLong.Size = New System.Drawing.Size(49, 20)
        Me.txtRushLong.TabIndex = 25
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel66.Location = New System.Drawing.Point(5, 160)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel66.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel66.TabIndex = 40
        Me.KryptonLabel66.Text = "Lost:"
        Me.KryptonLabel66.Values.ExtraText = ""
        Me.KryptonLabel66.Values.Image = Nothing
        Me.KryptonLabel66.Values.Text = "Lost:"
        '
        'txtRushFD
        '
        Me.txtRushFD.Location = New System.Drawing.Point(47, 108)
        Me.txtRushFD.Name = "txtRushFD"
        Me.txtRushFD.Size = New System.Drawing.Size(49, 20)
        Me.txtRushFD.TabIndex = 26
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel67.Location = New System.Drawing.Point(5, 186)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel67.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel67.TabIndex = 36
        Me.KryptonLabel67.Text = "PAT:"
        Me.KryptonLabel67.Values.ExtraText = ""
        Me.KryptonLabel67.Values.Image = Nothing
        Me.KryptonLabel67.Values.Text = "PAT:"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup1.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup1.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup1.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(121, 3)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        Me.KryptonHeaderGroup1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonPanel3)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(124, 285)
        Me.KryptonHeaderGroup1.TabIndex = 46
        Me.KryptonHeaderGroup1.Text = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Passing"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel17)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel19)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel20)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel21)
        Me.KryptonPanel3.Controls.Add(Me.txtPassSck)
        Me.KryptonPanel3.Controls.Add(Me.txtPassInt)
        Me.KryptonPanel3.Controls.Add(Me.txtPassTD)
        Me.KryptonPanel3.Controls.Add(Me.txtPassAtt)
        Me.KryptonPanel3.Controls.Add(Me.txtPassYds)
        Me.KryptonPanel3.Controls.Add(Me.txtPassComp)
        Me.KryptonPanel3.Controls.Add(Me.txtPassFD)
        Me.KryptonPanel3.Controls.Add(Me.txtPassLong)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel57)
        Me.KryptonPanel3.Controls.Add(Me.txtPassPAT)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel59)
        Me.KryptonPanel3.Controls.Add(Me.txtSckYL)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel3.Size = New System.Drawing.Size(122, 262)
        Me.KryptonPanel3.TabIndex = 0
        '
        'KryptonLabel22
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
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 211)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel15.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel15.TabIndex = 1
        Me.KryptonLabel15.Text = "FD:"
        Me.KryptonLabel15.Values.ExtraText = ""
        Me.KryptonLabel15.Values.Image = Nothing
        Me.KryptonLabel15.Values.Text = "FD:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel16.Location = New System.Drawing.Point(3, 188)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel16.Size = New System.Drawing.Size(39, 17)
        Me.KryptonLabel16.TabIndex = 2
        Me.KryptonLabel16.Text = "Long:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing
        Me.KryptonLabel16.Values.Text = "Long:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel17.Location = New System.Drawing.Point(3, 134)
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
        Me.KryptonLabel18.Location = New System.Drawing.Point(3, 108)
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
        Me.KryptonLabel19.Location = New System.Drawing.Point(3, 82)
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
        Me.KryptonLabel20.Location = New System.Drawing.Point(3, 56)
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
        Me.KryptonLabel21.Location = New System.Drawing.Point(3, 30)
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
        Me.KryptonLabel57.Location = New System.Drawing.Point(3, 239)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel57.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel57.TabIndex = 15
        Me.KryptonLabel57.Text = "PAT:"
        Me.KryptonLabel57.Values.ExtraText = ""
        Me.KryptonLabel57.Values.Image = Nothing
        Me.KryptonLabel57.Values.Text = "PAT:"
        '
        'txtPassPAT
        '
        Me.txtPassPAT.Location = New System.Drawing.Point(58, 239)
        Me.txtPassPAT.Name = "txtPassPAT"
        Me.txtPassPAT.Size = New System.Drawing.Size(49, 20)
        Me.txtPassPAT.TabIndex = 12
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel59.Location = New System.Drawing.Point(3, 160)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel59.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel59.TabIndex = 17
        Me.KryptonLabel59.Text = "Yds Lost:"
        Me.KryptonLabel59.Values.ExtraText = ""
        Me.KryptonLabel59.Values.Image = Nothing
        Me.KryptonLabel59.Values.Text = "Yds Lost:"
        '
        'txtSckYL
        '
        Me.txtSckYL.Location = New System.Drawing.Point(58, 160)
        Me.txtSckYL.Name = "txtSckYL"
        Me.txtSckYL.Size = New System.Drawing.Size(49, 20)
        Me.txtSckYL.TabIndex = 9
        '
        'chkOffPlayed
        '
        Me.chkOffPlayed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkOffPlayed.Location = New System.Drawing.Point(7, 5)
        Me.chkOffPlayed.Name = "chkOffPlayed"
        Me.chkOffPlayed.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.chkOffPlayed.Size = New System.Drawing.Size(105, 20)
        Me.chkOffPlayed.TabIndex = 0
        Me.chkOffPlayed.Text = "Played Offense"
        Me.chkOffPlayed.Values.ExtraText = ""
        Me.chkOffPlayed.Values.Image = Nothing
        Me.chkOffPlayed.Values.Text = "Played Offense"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel28.Location = New System.Drawing.Point(6, 28)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel28.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel28.TabIndex = 14
        Me.KryptonLabel28.Text = "Pen:"
        Me.KryptonLabel28.Values.ExtraText = ""
        Me.KryptonLabel28.Values.Image = Nothing
        Me.KryptonLabel28.Values.Text = "Pen:"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel27.Location = New System.Drawing.Point(6, 54)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel27.Size = New System.Drawing.Size(56, 20)
        Me.KryptonLabel27.TabIndex = 13
        Me.KryptonLabel27.Text = "Pen Yds:"
        Me.KryptonLabel27.Values.ExtraText = ""
        Me.KryptonLabel27.Values.Image = Nothing
        Me.KryptonLabel27.Values.Text = "Pen Yds:"
        '
        'pnlDefense
        '
        Me.pnlDefense.Controls.Add(Me.chkDefPlayed)
        Me.pnlDefense.Controls.Add(Me.txtDefFumRecTD)
        Me.pnlDefense.Controls.Add(Me.txtDefFumRecYds)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel31)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel36)
        Me.pnlDefense.Controls.Add(Me.cmbDefSacks)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel47)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel46)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel45)
        Me.pnlDefense.Controls.Add(Me.txtDefIntTD)
        Me.pnlDefense.Controls.Add(Me.txtDefIntYds)
        Me.pnlDefense.Controls.Add(Me.txtDefFF)
        Me.pnlDefense.Controls.Add(Me.txtDefInt)
        Me.pnlDefense.Controls.Add(Me.txtDefPenYds)
        Me.pnlDefense.Controls.Add(Me.txtDefTFL)
        Me.pnlDefense.Controls.Add(Me.txtDefAst)
        Me.pnlDefense.Controls.Add(Me.txtDefPen)
        Me.pnlDefense.Controls.Add(Me.txtDefSolo)
        Me.pnlDefense.Controls.Add(Me.txtDefFR)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel44)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel43)
        Me.pnlDefense.Controls.Add(Me.txtDefSacks)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel35)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel34)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel33)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel32)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel30)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel29)
        Me.pnlDefense.Controls.Add(Me.KryptonLabel48)
        Me.pnlDefense.Location = New System.Drawing.Point(101, 61)
        Me.pnlDefense.Name = "pnlDefense"
        Me.pnlDefense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlDefense.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlDefense.Size = New System.Drawing.Size(279, 175)
        Me.pnlDefense.TabIndex = 8
        '
        'chkDefPlayed
        '
        Me.chkDefPlayed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkDefPlayed.Location = New System.Drawing.Point(3, 6)
        Me.chkDefPlayed.Name = "chkDefPlayed"
        Me.chkDefPlayed.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.chkDefPlayed.Size = New System.Drawing.Size(107, 20)
        Me.chkDefPlayed.TabIndex = 0
        Me.chkDefPlayed.Text = "Played Defense"
        Me.chkDefPlayed.Values.ExtraText = ""
        Me.chkDefPlayed.Values.Image = Nothing
        Me.chkDefPlayed.Values.Text = "Played Defense"
        '
        'txtDefFumRecTD
        '
        Me.txtDefFumRecTD.Location = New System.Drawing.Point(229, 106)
        Me.txtDefFumRecTD.Name = "txtDefFumRecTD"
        Me.txtDefFumRecTD.Size = New System.Drawing.Size(49, 20)
        Me.txtDefFumRecTD.TabIndex = 12
        '
        'txtDefFumRecYds
        '
        Me.txtDefFumRecYds.Location = New System.Drawing.Point(229, 80)
        Me.txtDefFumRecYds.Name = "txtDefFumRecYds"
        Me.txtDefFumRecYds.Size = New System.Drawing.Size(49, 20)
        Me.txtDefFumRecYds.TabIndex = 11
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel31.Location = New System.Drawing.Point(154, 80)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel31.Size = New System.Drawing.Size(83, 20)
        Me.KryptonLabel31.TabIndex = 20
        Me.KryptonLabel31.Text = "Fum Rec Yds:"
        Me.KryptonLabel31.Values.ExtraText = ""
        Me.KryptonLabel31.Values.Image = Nothing
        Me.KryptonLabel31.Values.Text = "Fum Rec Yds:"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel36.Location = New System.Drawing.Point(154, 106)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel36.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel36.TabIndex = 19
        Me.KryptonLabel36.Text = "Fum Rec TD:"
        Me.KryptonLabel36.Values.ExtraText = ""
        Me.KryptonLabel36.Values.Image = Nothing
        Me.KryptonLabel36.Values.Text = "Fum Rec TD:"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel47.Location = New System.Drawing.Point(3, 80)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel47.Size = New System.Drawing.Size(43, 20)
        Me.KryptonLabel47.TabIndex = 1
        Me.KryptonLabel47.Text = "Sacks:"
        Me.KryptonLabel47.Values.ExtraText = ""
        Me.KryptonLabel47.Values.Image = Nothing
        Me.KryptonLabel47.Values.Text = "Sacks:"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel46.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel46.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel46.TabIndex = 0
        Me.KryptonLabel46.Text = "Solo:"
        Me.KryptonLabel46.Values.ExtraText = ""
        Me.KryptonLabel46.Values.Image = Nothing
        Me.KryptonLabel46.Values.Text = "Solo:"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel45.Location = New System.Drawing.Point(154, 54)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel45.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel45.TabIndex = 16
        Me.KryptonLabel45.Text = "Fum Rec:"
        Me.KryptonLabel45.Values.ExtraText = ""
        Me.KryptonLabel45.Values.Image = Nothing
        Me.KryptonLabel45.Values.Text = "Fum Rec:"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel44.Location = New System.Drawing.Point(154, 132)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel44.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel44.TabIndex = 15
        Me.KryptonLabel44.Text = "Pen:"
        Me.KryptonLabel44.Values.ExtraText = ""
        Me.KryptonLabel44.Values.Image = Nothing
        Me.KryptonLabel44.Values.Text = "Pen:"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel43.Location = New System.Drawing.Point(154, 158)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel43.Size = New System.Drawing.Size(56, 20)
        Me.KryptonLabel43.TabIndex = 14
        Me.KryptonLabel43.Text = "Pen Yds:"
        Me.KryptonLabel43.Values.ExtraText = ""
        Me.KryptonLabel43.Values.Image = Nothing
        Me.KryptonLabel43.Values.Text = "Pen Yds:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel35.Location = New System.Drawing.Point(154, 28)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel35.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel35.TabIndex = 6
        Me.KryptonLabel35.Text = "FF:"
        Me.KryptonLabel35.Values.ExtraText = ""
        Me.KryptonLabel35.Values.Image = Nothing
        Me.KryptonLabel35.Values.Text = "FF:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 132)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel34.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel34.TabIndex = 5
        Me.KryptonLabel34.Text = "Int:"
        Me.KryptonLabel34.Values.ExtraText = ""
        Me.KryptonLabel34.Values.Image = Nothing
        Me.KryptonLabel34.Values.Text = "Int:"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel33.Location = New System.Drawing.Point(3, 158)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel33.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel33.TabIndex = 4
        Me.KryptonLabel33.Text = "Int Yds:"
        Me.KryptonLabel33.Values.ExtraText = ""
        Me.KryptonLabel33.Values.Image = Nothing
        Me.KryptonLabel33.Values.Text = "Int Yds:"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel32.Location = New System.Drawing.Point(3, 184)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel32.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel32.TabIndex = 3
        Me.KryptonLabel32.Text = "Int TD:"
        Me.KryptonLabel32.Values.ExtraText = ""
        Me.KryptonLabel32.Values.Image = Nothing
        Me.KryptonLabel32.Values.Text = "Int TD:"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel30.Location = New System.Drawing.Point(3, 106)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel30.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel30.TabIndex = 1
        Me.KryptonLabel30.Text = "TFL:"
        Me.KryptonLabel30.Values.ExtraText = ""
        Me.KryptonLabel30.Values.Image = Nothing
        Me.KryptonLabel30.Values.Text = "TFL:"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel29.Location = New System.Drawing.Point(3, 54)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel29.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel29.TabIndex = 3
        Me.KryptonLabel29.Text = "Ast:"
        Me.KryptonLabel29.Values.ExtraText = ""
        Me.KryptonLabel29.Values.Image = Nothing
        Me.KryptonLabel29.Values.Text = "Ast:"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel48.Location = New System.Drawing.Point(97, 82)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel48.Size = New System.Drawing.Size(13, 20)
        Me.KryptonLabel48.TabIndex = 2
        Me.KryptonLabel48.Text = "."
        Me.KryptonLabel48.Values.ExtraText = ""
        Me.KryptonLabel48.Values.Image = Nothing
        Me.KryptonLabel48.Values.Text = "."
        '
        'pnlCheckBoxPanel
        '
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnDefense)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnST)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnOffense)
        Me.pnlCheckBoxPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCheckBoxPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlCheckBoxPanel.Name = "pnlCheckBoxPanel"
        Me.pnlCheckBoxPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlCheckBoxPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.pnlCheckBoxPanel.Size = New System.Drawing.Size(478, 29)
        Me.pnlCheckBoxPanel.TabIndex = 6
        '
        'btnDefense
        '
        Me.btnDefense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDefense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDefense.Location = New System.Drawing.Point(70, 4)
        Me.btnDefense.Name = "btnDefense"
        Me.btnDefense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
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
        Me.btnST.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnST.Location = New System.Drawing.Point(146, 4)
        Me.btnST.Name = "btnST"
        Me.btnST.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnST.Size = New System.Drawing.Size(100, 25)
        Me.btnST.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnST.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnST.StateCommon.Border.Rounding = 5
        Me.btnST.TabIndex = 2
        Me.btnST.Text = "Special Teams"
        Me.btnST.Values.ExtraText = ""
        Me.btnST.Values.Image = Nothing
        Me.btnST.Values.Text = "Special Teams"
        '
        'btnOffense
        '
        Me.btnOffense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOffense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnOffense.Checked = True
        Me.btnOffense.Location = New System.Drawing.Point(-1, 4)
        Me.btnOffense.Name = "btnOffense"
        Me.btnOffense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnOffense.Size = New System.Drawing.Size(71, 25)
        Me.btnOffense.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnOffense.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnOffense.StateCommon.Border.Rounding = 5
        Me.btnOffense.TabIndex = 0
        Me.btnOffense.Text = "Offense"
        Me.btnOffense.Values.ExtraText = ""
        Me.btnOffense.Values.Image = Nothing
        Me.btnOffense.Values.Text = "Offense"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel3.Location = New System.Drawing.Point(8, 60)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel3.Size = New System.Drawing.Size(47, 17)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Text = "Scoring"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Scoring"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ButtonAlternate
        Me.KryptonGroup1.Location = New System.Drawing.Point(3, 70)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        Me.KryptonGroup1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitorOT)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHomeOT)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblHomeScore)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblVisitorScore)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblHome)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblVisitor)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor3)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor2)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome3)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(484, 93)
        Me.KryptonGroup1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.KryptonGroup1.StateNormal.Border.Rounding = 3
        Me.KryptonGroup1.TabIndex = 0
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.AutoSize = False
        Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel8.Location = New System.Drawing.Point(283, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel8.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel8.TabIndex = 51
        Me.KryptonLabel8.Text = "OT"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "OT"
        '
        'txtVisitorOT
        '
        Me.txtVisitorOT.Location = New System.Drawing.Point(283, 29)
        Me.txtVisitorOT.MaxLength = 3
        Me.txtVisitorOT.Name = "txtVisitorOT"
        Me.txtVisitorOT.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitorOT.TabIndex = 4
        '
        'txtHomeOT
        '
        Me.txtHomeOT.Location = New System.Drawing.Point(283, 55)
        Me.txtHomeOT.MaxLength = 3
        Me.txtHomeOT.Name = "txtHomeOT"
        Me.txtHomeOT.Size = New System.Drawing.Size(28, 20)
        Me.txtHomeOT.TabIndex = 9
        '
        'lblHomeScore
        '
        Me.lblHomeScore.AutoSize = False
        Me.lblHomeScore.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblHomeScore.Location = New System.Drawing.Point(317, 56)
        Me.lblHomeScore.Name = "lblHomeScore"
        Me.lblHomeScore.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblHomeScore.Size = New System.Drawing.Size(31, 19)
        Me.lblHomeScore.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblHomeScore.TabIndex = 48
        Me.lblHomeScore.Values.ExtraText = ""
        Me.lblHomeScore.Values.Image = Nothing
        Me.lblHomeScore.Values.Text = ""
        '
        'lblVisitorScore
        '
        Me.lblVisitorScore.AutoSize = False
        Me.lblVisitorScore.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblVisitorScore.Location = New System.Drawing.Point(317, 31)
        Me.lblVisitorScore.Name = "lblVisitorScore"
        Me.lblVisitorScore.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblVisitorScore.Size = New System.Drawing.Size(31, 19)
        Me.lblVisitorScore.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblVisitorScore.TabIndex = 47
        Me.lblVisitorScore.Values.ExtraText = ""
        Me.lblVisitorScore.Values.Image = Nothing
        Me.lblVisitorScore.Values.Text = ""
        '
        'lblHome
        '
        Me.lblHome.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblHome.Location = New System.Drawing.Point(4, 54)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblHome.Size = New System.Drawing.Size(39, 17)
        Me.lblHome.TabIndex = 46
        Me.lblHome.Text = "Home"
        Me.lblHome.Values.ExtraText = ""
        Me.lblHome.Values.Image = Nothing
        Me.lblHome.Values.Text = "Home"
        '
        'lblVisitor
        '
        Me.lblVisitor.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.lblVisitor.Location = New System.Drawing.Point(3, 29)
        Me.lblVisitor.Name = "lblVisitor"
        Me.lblVisitor.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.lblVisitor.Size = New System.Drawing.Size(41, 17)
        Me.lblVisitor.TabIndex = 45
        Me.lblVisitor.Text = "Visitor"
        Me.lblVisitor.Values.ExtraText = ""
        Me.lblVisitor.Values.Image = Nothing
        Me.lblVisitor.Values.Text = "Visitor"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.AutoSize = False
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel7.Location = New System.Drawing.Point(249, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel7.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel7.TabIndex = 38
        Me.KryptonLabel7.Text = "4"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "4"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.AutoSize = False
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(215, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel6.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel6.TabIndex = 37
        Me.KryptonLabel6.Text = "3"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "3"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.AutoSize = False
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel5.Location = New System.Drawing.Point(181, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel5.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel5.TabIndex = 36
        Me.KryptonLabel5.Text = "2"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "2"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.AutoSize = False
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel4.Location = New System.Drawing.Point(147, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel4.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel4.TabIndex = 35
        Me.KryptonLabel4.Text = "1"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "1"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel2.Size = New System.Drawing.Size(45, 17)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Text = "Player:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Player:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel1.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Game:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Game:"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnST)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnOffense)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDefense)
        Me.KryptonCheckSet1.CheckedButton = Me.btnOffense
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGameStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 507)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGameStats"
        Me.Text = "Game Stats"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.pnlST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlST.ResumeLayout(False)
        Me.pnlST.PerformLayout()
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
        CType(Me.pnlDefense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDefense.ResumeLayout(False)
        Me.pnlDefense.PerformLayout()
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheckBoxPanel.ResumeLayout(False)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
