<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeamStats
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim PassYPG_CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim PassYPA_CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim PassRating_CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeamStats))
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.btnOffense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDefense = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnST = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.pnlCheckBoxPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlDefenseGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.DefenseGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.DefenseNameCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlSTGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.STGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlGridHolderPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlOffenseGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.OffenseGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Yds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pts = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pen = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PenYds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassAtt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassComp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassPct = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassYds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassYPG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassYPA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassRating = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassEff = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassTD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassINT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassSck = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassYL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassLong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassFD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PassPAT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushYds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushAtt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushYPG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushYPA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushTD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushLong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushFD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushPAT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushFum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RushLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecRec = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecYds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecYPC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecYPG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecLong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecYAC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecTD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecDrops = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecAtt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecFD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecPAT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ABDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SortablePlayerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FInnStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PStrikesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FInnOutsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PGBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TriplesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PIPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAppDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PBBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RBIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PBFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AVGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OBPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DoublesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SACDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HBPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FDPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PCGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PIPOutsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FPODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SinglesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PSinglesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FInnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpponentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PWPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PSavesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FLDPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PIPInningsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ROEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PTriplesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PHBPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FTCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PIPStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PHRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLossesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FInnInningsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PBallsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GameDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PDoublesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PFBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PERADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SBPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PWinsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OffenseNameCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefSoloDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefAstDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefTklDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefSackDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefTFLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefIntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefIntYdsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefIntTDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefFFDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefFRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefFRYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefFRTDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefPenDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DefPenYdsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Filter1 = New Filter
        Me.STNameCol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKRYdsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKRAvgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKRLongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPRYdsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPRAvgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPRFCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPRLongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPuntsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPuntLongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPuntYdsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPuntI20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPuntAvgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STFGBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STBKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STFGMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STFGADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STFGPctDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STFGLongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPATDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPATAttDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKOYds = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STKOAvg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STPenYdsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheckBoxPanel.SuspendLayout()
        CType(Me.pnlDefenseGridPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDefenseGridPanel.SuspendLayout()
        CType(Me.DefenseGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSTGridPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSTGridPanel.SuspendLayout()
        CType(Me.STGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlGridHolderPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGridHolderPanel.SuspendLayout()
        CType(Me.pnlOffenseGridPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOffenseGridPanel.SuspendLayout()
        CType(Me.OffenseGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnOffense)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDefense)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnST)
        Me.KryptonCheckSet1.CheckedButton = Me.btnOffense
        '
        'btnOffense
        '
        Me.btnOffense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOffense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnOffense.Checked = True
        Me.btnOffense.Location = New System.Drawing.Point(3, 3)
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
        'btnDefense
        '
        Me.btnDefense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDefense.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDefense.Location = New System.Drawing.Point(74, 3)
        Me.btnDefense.Name = "btnDefense"
        Me.btnDefense.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDefense.Size = New System.Drawing.Size(71, 25)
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
        Me.btnST.Location = New System.Drawing.Point(145, 3)
        Me.btnST.Name = "btnST"
        Me.btnST.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnST.Size = New System.Drawing.Size(99, 25)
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
        'pnlCheckBoxPanel
        '
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnST)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnDefense)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnOffense)
        Me.pnlCheckBoxPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCheckBoxPanel.Location = New System.Drawing.Point(0, 135)
        Me.pnlCheckBoxPanel.Name = "pnlCheckBoxPanel"
        Me.pnlCheckBoxPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlCheckBoxPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlCheckBoxPanel.Size = New System.Drawing.Size(673, 28)
        Me.pnlCheckBoxPanel.TabIndex = 1
        '
        'pnlDefenseGridPanel
        '
        Me.pnlDefenseGridPanel.Controls.Add(Me.DefenseGridView)
        Me.pnlDefenseGridPanel.Location = New System.Drawing.Point(222, 6)
        Me.pnlDefenseGridPanel.Name = "pnlDefenseGridPanel"
        Me.pnlDefenseGridPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlDefenseGridPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlDefenseGridPanel.Size = New System.Drawing.Size(165, 197)
        Me.pnlDefenseGridPanel.TabIndex = 4
        '
        'DefenseGridView
        '
        Me.DefenseGridView.AllowUserToAddRows = False
        Me.DefenseGridView.AllowUserToDeleteRows = False
        Me.DefenseGridView.AutoGenerateColumns = False
        Me.DefenseGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DefenseNameCol, Me.GDataGridViewTextBoxColumn2, Me.DefSoloDataGridViewTextBoxColumn1, Me.DefAstDataGridViewTextBoxColumn1, Me.DefTklDataGridViewTextBoxColumn1, Me.DefSackDataGridViewTextBoxColumn1, Me.DefTFLDataGridViewTextBoxColumn1, Me.DefIntDataGridViewTextBoxColumn1, Me.DefIntYdsDataGridViewTextBoxColumn1, Me.DefIntTDDataGridViewTextBoxColumn1, Me.DefFFDataGridViewTextBoxColumn1, Me.DefFRDataGridViewTextBoxColumn1, Me.DefFRYDataGridViewTextBoxColumn1, Me.DefFRTDDataGridViewTextBoxColumn1, Me.DefPenDataGridViewTextBoxColumn1, Me.DefPenYdsDataGridViewTextBoxColumn1})
        Me.DefenseGridView.DataSource = Me.StatViewBindingSource
        Me.DefenseGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DefenseGridView.GridStyles.Style = ComponentFactory.Krypton.Toolkit.DataGridViewStyle.List
        Me.DefenseGridView.GridStyles.StyleBackground = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.DefenseGridView.GridStyles.StyleColumn = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.DefenseGridView.GridStyles.StyleDataCells = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.DefenseGridView.GridStyles.StyleRow = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.DefenseGridView.Location = New System.Drawing.Point(0, 0)
        Me.DefenseGridView.Name = "DefenseGridView"
        Me.DefenseGridView.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.DefenseGridView.ReadOnly = True
        Me.DefenseGridView.RowHeadersWidth = 20
        Me.DefenseGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DefenseGridView.Size = New System.Drawing.Size(165, 197)
        Me.DefenseGridView.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.DefenseGridView.TabIndex = 0
        '
        'DefenseNameCol
        '
        Me.DefenseNameCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefenseNameCol.DataPropertyName = "PlayerName"
        Me.DefenseNameCol.Frozen = True
        Me.DefenseNameCol.HeaderText = "Player"
        Me.DefenseNameCol.Name = "DefenseNameCol"
        Me.DefenseNameCol.ReadOnly = True
        Me.DefenseNameCol.Width = 68
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "AB"
        Me.DataGridViewTextBoxColumn32.HeaderText = "AB"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SortablePlayerName"
        Me.DataGridViewTextBoxColumn33.HeaderText = "SortablePlayerName"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "FSB"
        Me.DataGridViewTextBoxColumn35.HeaderText = "FSB"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "FInnString"
        Me.DataGridViewTextBoxColumn36.HeaderText = "FInnString"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "PStrikes"
        Me.DataGridViewTextBoxColumn37.HeaderText = "PStrikes"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "FInnOuts"
        Me.DataGridViewTextBoxColumn38.HeaderText = "FInnOuts"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "HR"
        Me.DataGridViewTextBoxColumn39.HeaderText = "HR"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "PGB"
        Me.DataGridViewTextBoxColumn40.HeaderText = "PGB"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn41.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Player"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Player"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Triples"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Triples"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PIP"
        Me.DataGridViewTextBoxColumn44.HeaderText = "PIP"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PER"
        Me.DataGridViewTextBoxColumn45.HeaderText = "PER"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "XB"
        Me.DataGridViewTextBoxColumn46.HeaderText = "XB"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "R"
        Me.DataGridViewTextBoxColumn47.HeaderText = "R"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "TB"
        Me.DataGridViewTextBoxColumn48.HeaderText = "TB"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "FA"
        Me.DataGridViewTextBoxColumn49.HeaderText = "FA"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "FC"
        Me.DataGridViewTextBoxColumn50.HeaderText = "FC"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "K"
        Me.DataGridViewTextBoxColumn51.HeaderText = "K"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "H"
        Me.DataGridViewTextBoxColumn52.HeaderText = "H"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "PApp"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PApp"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "PBB"
        Me.DataGridViewTextBoxColumn54.HeaderText = "PBB"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "RBI"
        Me.DataGridViewTextBoxColumn55.HeaderText = "RBI"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PBF"
        Me.DataGridViewTextBoxColumn56.HeaderText = "PBF"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "AVG"
        Me.DataGridViewTextBoxColumn57.HeaderText = "AVG"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "OBP"
        Me.DataGridViewTextBoxColumn58.HeaderText = "OBP"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Doubles"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Doubles"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn60.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "SAC"
        Me.DataGridViewTextBoxColumn61.HeaderText = "SAC"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "SLG"
        Me.DataGridViewTextBoxColumn62.HeaderText = "SLG"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "OB"
        Me.DataGridViewTextBoxColumn63.HeaderText = "OB"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "HBP"
        Me.DataGridViewTextBoxColumn64.HeaderText = "HBP"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "FDP"
        Me.DataGridViewTextBoxColumn65.HeaderText = "FDP"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "PCG"
        Me.DataGridViewTextBoxColumn66.HeaderText = "PCG"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "PIPOuts"
        Me.DataGridViewTextBoxColumn67.HeaderText = "PIPOuts"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "FPO"
        Me.DataGridViewTextBoxColumn68.HeaderText = "FPO"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Singles"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Singles"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "PSingles"
        Me.DataGridViewTextBoxColumn70.HeaderText = "PSingles"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "PK"
        Me.DataGridViewTextBoxColumn71.HeaderText = "PK"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "FCS"
        Me.DataGridViewTextBoxColumn72.HeaderText = "FCS"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "FPB"
        Me.DataGridViewTextBoxColumn73.HeaderText = "FPB"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "PA"
        Me.DataGridViewTextBoxColumn74.HeaderText = "PA"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "FInn"
        Me.DataGridViewTextBoxColumn75.HeaderText = "FInn"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "FE"
        Me.DataGridViewTextBoxColumn76.HeaderText = "FE"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "PR"
        Me.DataGridViewTextBoxColumn77.HeaderText = "PR"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Game"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Game"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "PlayerName"
        Me.DataGridViewTextBoxColumn79.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "SB"
        Me.DataGridViewTextBoxColumn80.HeaderText = "SB"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Opponent"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Opponent"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "PWP"
        Me.DataGridViewTextBoxColumn83.HeaderText = "PWP"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "Season"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Season"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "PSaves"
        Me.DataGridViewTextBoxColumn85.HeaderText = "PSaves"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "FLDP"
        Me.DataGridViewTextBoxColumn86.HeaderText = "FLDP"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "PIPInnings"
        Me.DataGridViewTextBoxColumn87.HeaderText = "PIPInnings"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "ROE"
        Me.DataGridViewTextBoxColumn88.HeaderText = "ROE"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "PTriples"
        Me.DataGridViewTextBoxColumn89.HeaderText = "PTriples"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "PHBP"
        Me.DataGridViewTextBoxColumn90.HeaderText = "PHBP"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "FTC"
        Me.DataGridViewTextBoxColumn91.HeaderText = "FTC"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "PIPString"
        Me.DataGridViewTextBoxColumn92.HeaderText = "PIPString"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "PHR"
        Me.DataGridViewTextBoxColumn93.HeaderText = "PHR"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "PLosses"
        Me.DataGridViewTextBoxColumn94.HeaderText = "PLosses"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "FInnInnings"
        Me.DataGridViewTextBoxColumn95.HeaderText = "FInnInnings"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "BB"
        Me.DataGridViewTextBoxColumn96.HeaderText = "BB"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "PBalls"
        Me.DataGridViewTextBoxColumn97.HeaderText = "PBalls"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "GameDate"
        Me.DataGridViewTextBoxColumn98.HeaderText = "GameDate"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "PDoubles"
        Me.DataGridViewTextBoxColumn99.HeaderText = "PDoubles"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "PFB"
        Me.DataGridViewTextBoxColumn100.HeaderText = "PFB"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "PERA"
        Me.DataGridViewTextBoxColumn101.HeaderText = "PERA"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "SBP"
        Me.DataGridViewTextBoxColumn102.HeaderText = "SBP"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "CS"
        Me.DataGridViewTextBoxColumn103.HeaderText = "CS"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "PWins"
        Me.DataGridViewTextBoxColumn104.HeaderText = "PWins"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        '
        'pnlSTGridPanel
        '
        Me.pnlSTGridPanel.Controls.Add(Me.STGridView)
        Me.pnlSTGridPanel.Location = New System.Drawing.Point(405, 6)
        Me.pnlSTGridPanel.Name = "pnlSTGridPanel"
        Me.pnlSTGridPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlSTGridPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlSTGridPanel.Size = New System.Drawing.Size(200, 197)
        Me.pnlSTGridPanel.TabIndex = 5
        '
        'STGridView
        '
        Me.STGridView.AllowUserToAddRows = False
        Me.STGridView.AllowUserToDeleteRows = False
        Me.STGridView.AutoGenerateColumns = False
        Me.STGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.STNameCol, Me.G, Me.STKRDataGridViewTextBoxColumn, Me.STKRYdsDataGridViewTextBoxColumn, Me.STKRAvgDataGridViewTextBoxColumn, Me.STKRLongDataGridViewTextBoxColumn, Me.STPRDataGridViewTextBoxColumn, Me.STPRYdsDataGridViewTextBoxColumn, Me.STPRAvgDataGridViewTextBoxColumn, Me.STPRFCDataGridViewTextBoxColumn, Me.STPRLongDataGridViewTextBoxColumn, Me.STPuntsDataGridViewTextBoxColumn, Me.STPuntLongDataGridViewTextBoxColumn, Me.STPuntYdsDataGridViewTextBoxColumn, Me.STPuntI20DataGridViewTextBoxColumn, Me.STPuntAvgDataGridViewTextBoxColumn, Me.STFGBDataGridViewTextBoxColumn, Me.STBKDataGridViewTextBoxColumn, Me.STFGMDataGridViewTextBoxColumn, Me.STFGADataGridViewTextBoxColumn, Me.STFGPctDataGridViewTextBoxColumn, Me.STFGLongDataGridViewTextBoxColumn, Me.STPATDataGridViewTextBoxColumn, Me.STPATAttDataGridViewTextBoxColumn, Me.STKO, Me.STKOYds, Me.STKOAvg, Me.STPenDataGridViewTextBoxColumn, Me.STPenYdsDataGridViewTextBoxColumn})
        Me.STGridView.DataSource = Me.StatViewBindingSource
        Me.STGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.STGridView.GridStyles.Style = ComponentFactory.Krypton.Toolkit.DataGridViewStyle.List
        Me.STGridView.GridStyles.StyleBackground = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.STGridView.GridStyles.StyleColumn = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.STGridView.GridStyles.StyleDataCells = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.STGridView.GridStyles.StyleRow = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.STGridView.Location = New System.Drawing.Point(0, 0)
        Me.STGridView.Name = "STGridView"
        Me.STGridView.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.STGridView.ReadOnly = True
        Me.STGridView.RowHeadersWidth = 20
        Me.STGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.STGridView.Size = New System.Drawing.Size(200, 197)
        Me.STGridView.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.STGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "AB"
        Me.DataGridViewTextBoxColumn105.HeaderText = "AB"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "SortablePlayerName"
        Me.DataGridViewTextBoxColumn106.HeaderText = "SortablePlayerName"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "FSB"
        Me.DataGridViewTextBoxColumn107.HeaderText = "FSB"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "FInnString"
        Me.DataGridViewTextBoxColumn108.HeaderText = "FInnString"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "PStrikes"
        Me.DataGridViewTextBoxColumn109.HeaderText = "PStrikes"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "FInnOuts"
        Me.DataGridViewTextBoxColumn110.HeaderText = "FInnOuts"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "HR"
        Me.DataGridViewTextBoxColumn111.HeaderText = "HR"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "PGB"
        Me.DataGridViewTextBoxColumn112.HeaderText = "PGB"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn113.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "Player"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Player"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "Triples"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Triples"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "PIP"
        Me.DataGridViewTextBoxColumn116.HeaderText = "PIP"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "PER"
        Me.DataGridViewTextBoxColumn117.HeaderText = "PER"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "XB"
        Me.DataGridViewTextBoxColumn118.HeaderText = "XB"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "R"
        Me.DataGridViewTextBoxColumn119.HeaderText = "R"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.ReadOnly = True
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "TB"
        Me.DataGridViewTextBoxColumn120.HeaderText = "TB"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.ReadOnly = True
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "FA"
        Me.DataGridViewTextBoxColumn121.HeaderText = "FA"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.ReadOnly = True
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "FC"
        Me.DataGridViewTextBoxColumn122.HeaderText = "FC"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.ReadOnly = True
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "K"
        Me.DataGridViewTextBoxColumn123.HeaderText = "K"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "H"
        Me.DataGridViewTextBoxColumn124.HeaderText = "H"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.ReadOnly = True
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "PApp"
        Me.DataGridViewTextBoxColumn125.HeaderText = "PApp"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.ReadOnly = True
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "PBB"
        Me.DataGridViewTextBoxColumn126.HeaderText = "PBB"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.ReadOnly = True
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "RBI"
        Me.DataGridViewTextBoxColumn127.HeaderText = "RBI"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.ReadOnly = True
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "PBF"
        Me.DataGridViewTextBoxColumn128.HeaderText = "PBF"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.ReadOnly = True
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "AVG"
        Me.DataGridViewTextBoxColumn129.HeaderText = "AVG"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.ReadOnly = True
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "OBP"
        Me.DataGridViewTextBoxColumn130.HeaderText = "OBP"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.ReadOnly = True
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "Doubles"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Doubles"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.ReadOnly = True
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn132.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.ReadOnly = True
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "SAC"
        Me.DataGridViewTextBoxColumn133.HeaderText = "SAC"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.ReadOnly = True
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "SLG"
        Me.DataGridViewTextBoxColumn134.HeaderText = "SLG"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.ReadOnly = True
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "OB"
        Me.DataGridViewTextBoxColumn135.HeaderText = "OB"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.ReadOnly = True
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "HBP"
        Me.DataGridViewTextBoxColumn136.HeaderText = "HBP"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.ReadOnly = True
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "FDP"
        Me.DataGridViewTextBoxColumn137.HeaderText = "FDP"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.ReadOnly = True
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "PCG"
        Me.DataGridViewTextBoxColumn138.HeaderText = "PCG"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.ReadOnly = True
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "PIPOuts"
        Me.DataGridViewTextBoxColumn139.HeaderText = "PIPOuts"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.ReadOnly = True
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "FPO"
        Me.DataGridViewTextBoxColumn140.HeaderText = "FPO"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.ReadOnly = True
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "Singles"
        Me.DataGridViewTextBoxColumn141.HeaderText = "Singles"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.ReadOnly = True
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "PSingles"
        Me.DataGridViewTextBoxColumn142.HeaderText = "PSingles"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.ReadOnly = True
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "PK"
        Me.DataGridViewTextBoxColumn143.HeaderText = "PK"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "FCS"
        Me.DataGridViewTextBoxColumn144.HeaderText = "FCS"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.ReadOnly = True
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "FPB"
        Me.DataGridViewTextBoxColumn145.HeaderText = "FPB"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.ReadOnly = True
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "PA"
        Me.DataGridViewTextBoxColumn146.HeaderText = "PA"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "FInn"
        Me.DataGridViewTextBoxColumn147.HeaderText = "FInn"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.ReadOnly = True
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "FE"
        Me.DataGridViewTextBoxColumn148.HeaderText = "FE"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "PR"
        Me.DataGridViewTextBoxColumn149.HeaderText = "PR"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "Game"
        Me.DataGridViewTextBoxColumn150.HeaderText = "Game"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "PlayerName"
        Me.DataGridViewTextBoxColumn151.HeaderText = "PlayerName"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.ReadOnly = True
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "SB"
        Me.DataGridViewTextBoxColumn152.HeaderText = "SB"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.ReadOnly = True
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn153.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.ReadOnly = True
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "Opponent"
        Me.DataGridViewTextBoxColumn154.HeaderText = "Opponent"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.ReadOnly = True
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "PWP"
        Me.DataGridViewTextBoxColumn155.HeaderText = "PWP"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.ReadOnly = True
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "Season"
        Me.DataGridViewTextBoxColumn156.HeaderText = "Season"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "PSaves"
        Me.DataGridViewTextBoxColumn157.HeaderText = "PSaves"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "FLDP"
        Me.DataGridViewTextBoxColumn158.HeaderText = "FLDP"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.ReadOnly = True
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "PIPInnings"
        Me.DataGridViewTextBoxColumn159.HeaderText = "PIPInnings"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "ROE"
        Me.DataGridViewTextBoxColumn160.HeaderText = "ROE"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.ReadOnly = True
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "PTriples"
        Me.DataGridViewTextBoxColumn161.HeaderText = "PTriples"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "PHBP"
        Me.DataGridViewTextBoxColumn162.HeaderText = "PHBP"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.ReadOnly = True
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "FTC"
        Me.DataGridViewTextBoxColumn163.HeaderText = "FTC"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.ReadOnly = True
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "PIPString"
        Me.DataGridViewTextBoxColumn164.HeaderText = "PIPString"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "PHR"
        Me.DataGridViewTextBoxColumn165.HeaderText = "PHR"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.ReadOnly = True
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "PLosses"
        Me.DataGridViewTextBoxColumn166.HeaderText = "PLosses"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.ReadOnly = True
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "FInnInnings"
        Me.DataGridViewTextBoxColumn167.HeaderText = "FInnInnings"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.ReadOnly = True
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "BB"
        Me.DataGridViewTextBoxColumn168.HeaderText = "BB"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.ReadOnly = True
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "PBalls"
        Me.DataGridViewTextBoxColumn169.HeaderText = "PBalls"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.ReadOnly = True
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "GameDate"
        Me.DataGridViewTextBoxColumn170.HeaderText = "GameDate"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.ReadOnly = True
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "PDoubles"
        Me.DataGridViewTextBoxColumn171.HeaderText = "PDoubles"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.ReadOnly = True
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "PFB"
        Me.DataGridViewTextBoxColumn172.HeaderText = "PFB"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.ReadOnly = True
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "PERA"
        Me.DataGridViewTextBoxColumn173.HeaderText = "PERA"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.ReadOnly = True
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "SBP"
        Me.DataGridViewTextBoxColumn174.HeaderText = "SBP"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.ReadOnly = True
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "CS"
        Me.DataGridViewTextBoxColumn175.HeaderText = "CS"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.ReadOnly = True
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "PWins"
        Me.DataGridViewTextBoxColumn176.HeaderText = "PWins"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn176.ReadOnly = True
        '
        'pnlGridHolderPanel
        '
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlOffenseGridPanel)
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlSTGridPanel)
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlDefenseGridPanel)
        Me.pnlGridHolderPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGridHolderPanel.Location = New System.Drawing.Point(0, 163)
        Me.pnlGridHolderPanel.Name = "pnlGridHolderPanel"
        Me.pnlGridHolderPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlGridHolderPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlGridHolderPanel.Size = New System.Drawing.Size(673, 263)
        Me.pnlGridHolderPanel.TabIndex = 6
        '
        'pnlOffenseGridPanel
        '
        Me.pnlOffenseGridPanel.Controls.Add(Me.OffenseGridView)
        Me.pnlOffenseGridPanel.Location = New System.Drawing.Point(12, 6)
        Me.pnlOffenseGridPanel.Name = "pnlOffenseGridPanel"
        Me.pnlOffenseGridPanel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.pnlOffenseGridPanel.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlOffenseGridPanel.Size = New System.Drawing.Size(204, 178)
        Me.pnlOffenseGridPanel.TabIndex = 5
        '
        'OffenseGridView
        '
        Me.OffenseGridView.AllowUserToAddRows = False
        Me.OffenseGridView.AllowUserToDeleteRows = False
        Me.OffenseGridView.AutoGenerateColumns = False
        Me.OffenseGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OffenseNameCol, Me.DataGridViewTextBoxColumn177, Me.Yds, Me.Pts, Me.Pen, Me.PenYds, Me.PassAtt, Me.PassComp, Me.PassPct, Me.PassYds, Me.PassYPG, Me.PassYPA, Me.PassRating, Me.PassEff, Me.PassTD, Me.PassINT, Me.PassSck, Me.PassYL, Me.PassLong, Me.PassFD, Me.PassPAT, Me.RushYds, Me.RushAtt, Me.RushYPG, Me.RushYPA, Me.RushTD, Me.RushLong, Me.RushFD, Me.RushPAT, Me.RushFum, Me.RushLost, Me.RecRec, Me.RecYds, Me.RecYPC, Me.RecYPG, Me.RecLong, Me.RecYAC, Me.RecTD, Me.RecDrops, Me.RecAtt, Me.RecFD, Me.RecPAT})
        Me.OffenseGridView.DataSource = Me.StatViewBindingSource
        Me.OffenseGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OffenseGridView.GridStyles.Style = ComponentFactory.Krypton.Toolkit.DataGridViewStyle.List
        Me.OffenseGridView.GridStyles.StyleBackground = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.OffenseGridView.GridStyles.StyleColumn = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.OffenseGridView.GridStyles.StyleDataCells = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.OffenseGridView.GridStyles.StyleRow = ComponentFactory.Krypton.Toolkit.GridStyle.List
        Me.OffenseGridView.Location = New System.Drawing.Point(0, 0)
        Me.OffenseGridView.Name = "OffenseGridView"
        Me.OffenseGridView.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.OffenseGridView.ReadOnly = True
        Me.OffenseGridView.RowHeadersWidth = 20
        Me.OffenseGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OffenseGridView.Size = New System.Drawing.Size(204, 178)
        Me.OffenseGridView.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.OffenseGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "G"
        Me.DataGridViewTextBoxColumn177.HeaderText = "G"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.ReadOnly = True
        Me.DataGridViewTextBoxColumn177.Width = 44
        '
        'Yds
        '
        Me.Yds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Yds.DataPropertyName = "Yds"
        Me.Yds.HeaderText = "Yds"
        Me.Yds.Name = "Yds"
        Me.Yds.ReadOnly = True
        Me.Yds.Width = 55
        '
        'Pts
        '
        Me.Pts.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Pts.DataPropertyName = "Pts"
        Me.Pts.HeaderText = "Pts"
        Me.Pts.Name = "Pts"
        Me.Pts.ReadOnly = True
        Me.Pts.Width = 52
        '
        'Pen
        '
        Me.Pen.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Pen.DataPropertyName = "Pen"
        Me.Pen.HeaderText = "Pen"
        Me.Pen.Name = "Pen"
        Me.Pen.ReadOnly = True
        Me.Pen.Width = 56
        '
        'PenYds
        '
        Me.PenYds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PenYds.DataPropertyName = "PenYds"
        Me.PenYds.HeaderText = "Pen Yds"
        Me.PenYds.Name = "PenYds"
        Me.PenYds.ReadOnly = True
        Me.PenYds.Width = 78
        '
        'PassAtt
        '
        Me.PassAtt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassAtt.DataPropertyName = "PassAtt"
        Me.PassAtt.HeaderText = "Pass Att"
        Me.PassAtt.Name = "PassAtt"
        Me.PassAtt.ReadOnly = True
        Me.PassAtt.Width = 78
        '
        'PassComp
        '
        Me.PassComp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassComp.DataPropertyName = "PassComp"
        Me.PassComp.HeaderText = "Pass Comp"
        Me.PassComp.Name = "PassComp"
        Me.PassComp.ReadOnly = True
        Me.PassComp.Width = 95
        '
        'PassPct
        '
        Me.PassPct.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassPct.DataPropertyName = "PassPct"
        DataGridViewCellStyle1.Format = "N1"
        Me.PassPct.DefaultCellStyle = DataGridViewCellStyle1
        Me.PassPct.HeaderText = "Pass Pct"
        Me.PassPct.Name = "PassPct"
        Me.PassPct.ReadOnly = True
        Me.PassPct.Width = 79
        '
        'PassYds
        '
        Me.PassYds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassYds.DataPropertyName = "PassYds"
        Me.PassYds.HeaderText = "Pass Yds"
        Me.PassYds.Name = "PassYds"
        Me.PassYds.ReadOnly = True
        Me.PassYds.Width = 81
        '
        'PassYPG
        '
        Me.PassYPG.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassYPG.DataPropertyName = "PassYPG"
        PassYPG_CellStyle.Format = "N1"
        PassYPG_CellStyle.NullValue = "0.0"
        Me.PassYPG.DefaultCellStyle = PassYPG_CellStyle
        Me.PassYPG.HeaderText = "Pass YPG"
        Me.PassYPG.Name = "PassYPG"
        Me.PassYPG.ReadOnly = True
        Me.PassYPG.Width = 84
        '
        'PassYPA
        '
        Me.PassYPA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassYPA.DataPropertyName = "PassYPA"
        PassYPA_CellStyle.Format = "N1"
        PassYPA_CellStyle.NullValue = "0.0"
        Me.PassYPA.DefaultCellStyle = PassYPA_CellStyle
        Me.PassYPA.HeaderText = "Pass YPA"
        Me.PassYPA.Name = "PassYPA"
        Me.PassYPA.ReadOnly = True
        Me.PassYPA.Width = 84
        '
        'PassRating
        '
        Me.PassRating.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassRating.DataPropertyName = "PassRating"
        PassRating_CellStyle.Format = "N1"
        PassRating_CellStyle.NullValue = "0.0"
        Me.PassRating.DefaultCellStyle = PassRating_CellStyle
        Me.PassRating.HeaderText = "Rating"
        Me.PassRating.Name = "PassRating"
        Me.PassRating.ReadOnly = True
        Me.PassRating.Width = 70
        '
        'PassEff
        '
        Me.PassEff.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassEff.DataPropertyName = "PassEff"
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = "0.0"
        Me.PassEff.DefaultCellStyle = DataGridViewCellStyle2
        Me.PassEff.HeaderText = "Eff"
        Me.PassEff.Name = "PassEff"
        Me.PassEff.ReadOnly = True
        Me.PassEff.Width = 50
        '
        'PassTD
        '
        Me.PassTD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassTD.DataPropertyName = "PassTD"
        Me.PassTD.HeaderText = "Pass TD"
        Me.PassTD.Name = "PassTD"
        Me.PassTD.ReadOnly = True
        Me.PassTD.Width = 77
        '
        'PassINT
        '
        Me.PassINT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassINT.DataPropertyName = "PassINT"
        Me.PassINT.HeaderText = "Pass INT"
        Me.PassINT.Name = "PassINT"
        Me.PassINT.ReadOnly = True
        Me.PassINT.Width = 81
        '
        'PassSck
        '
        Me.PassSck.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassSck.DataPropertyName = "PassSck"
        Me.PassSck.HeaderText = "Pass Sck"
        Me.PassSck.Name = "PassSck"
        Me.PassSck.ReadOnly = True
        Me.PassSck.Width = 80
        '
        'PassYL
        '
        Me.PassYL.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassYL.DataPropertyName = "PassYL"
        Me.PassYL.HeaderText = "Pass YL"
        Me.PassYL.Name = "PassYL"
        Me.PassYL.ReadOnly = True
        Me.PassYL.Width = 75
        '
        'PassLong
        '
        Me.PassLong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassLong.DataPropertyName = "PassLong"
        Me.PassLong.HeaderText = "Pass Long"
        Me.PassLong.Name = "PassLong"
        Me.PassLong.ReadOnly = True
        Me.PassLong.Width = 89
        '
        'PassFD
        '
        Me.PassFD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassFD.DataPropertyName = "PassFD"
        Me.PassFD.HeaderText = "Pass FD"
        Me.PassFD.Name = "PassFD"
        Me.PassFD.ReadOnly = True
        Me.PassFD.Width = 76
        '
        'PassPAT
        '
        Me.PassPAT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PassPAT.DataPropertyName = "PassPAT"
        Me.PassPAT.HeaderText = "Pass PAT"
        Me.PassPAT.Name = "PassPAT"
        Me.PassPAT.ReadOnly = True
        Me.PassPAT.Width = 84
        '
        'RushYds
        '
        Me.RushYds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushYds.DataPropertyName = "RushYds"
        Me.RushYds.HeaderText = "Rush Yds"
        Me.RushYds.Name = "RushYds"
        Me.RushYds.ReadOnly = True
        Me.RushYds.Width = 84
        '
        'RushAtt
        '
        Me.RushAtt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushAtt.DataPropertyName = "RushAtt"
        Me.RushAtt.HeaderText = "Rush Att"
        Me.RushAtt.Name = "RushAtt"
        Me.RushAtt.ReadOnly = True
        Me.RushAtt.Width = 81
        '
        'RushYPG
        '
        Me.RushYPG.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushYPG.DataPropertyName = "RushYPG"
        DataGridViewCellStyle3.Format = "N1"
        DataGridViewCellStyle3.NullValue = "0.0"
        Me.RushYPG.DefaultCellStyle = DataGridViewCellStyle3
        Me.RushYPG.HeaderText = "Rush YPG"
        Me.RushYPG.Name = "RushYPG"
        Me.RushYPG.ReadOnly = True
        Me.RushYPG.Width = 87
        '
        'RushYPA
        '
        Me.RushYPA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushYPA.DataPropertyName = "RushYPA"
        DataGridViewCellStyle11.Format = "N1"
        DataGridViewCellStyle11.NullValue = "0.0"
        Me.RushYPA.DefaultCellStyle = DataGridViewCellStyle11
        Me.RushYPA.HeaderText = "Rush YPA"
        Me.RushYPA.Name = "RushYPA"
        Me.RushYPA.ReadOnly = True
        Me.RushYPA.Width = 87
        '
        'RushTD
        '
        Me.RushTD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushTD.DataPropertyName = "RushTD"
        Me.RushTD.HeaderText = "Rush TD"
        Me.RushTD.Name = "RushTD"
        Me.RushTD.ReadOnly = True
        Me.RushTD.Width = 80
        '
        'RushLong
        '
        Me.RushLong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushLong.DataPropertyName = "RushLong"
        Me.RushLong.HeaderText = "Rush Long"
        Me.RushLong.Name = "RushLong"
        Me.RushLong.ReadOnly = True
        Me.RushLong.Width = 92
        '
        'RushFD
        '
        Me.RushFD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushFD.DataPropertyName = "RushFD"
        Me.RushFD.HeaderText = "Rush FD"
        Me.RushFD.Name = "RushFD"
        Me.RushFD.ReadOnly = True
        Me.RushFD.Width = 79
        '
        'RushPAT
        '
        Me.RushPAT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushPAT.DataPropertyName = "RushPAT"
        Me.RushPAT.HeaderText = "Rush PAT"
        Me.RushPAT.Name = "RushPAT"
        Me.RushPAT.ReadOnly = True
        Me.RushPAT.Width = 87
        '
        'RushFum
        '
        Me.RushFum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushFum.DataPropertyName = "RushFum"
        Me.RushFum.HeaderText = "Rush Fum"
        Me.RushFum.Name = "RushFum"
        Me.RushFum.ReadOnly = True
        Me.RushFum.Width = 89
        '
        'RushLost
        '
        Me.RushLost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RushLost.DataPropertyName = "RushLost"
        Me.RushLost.HeaderText = "Rush Lost"
        Me.RushLost.Name = "RushLost"
        Me.RushLost.ReadOnly = True
        Me.RushLost.Width = 87
        '
        'RecRec
        '
        Me.RecRec.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecRec.DataPropertyName = "RecRec"
        Me.RecRec.HeaderText = "Rec"
        Me.RecRec.Name = "RecRec"
        Me.RecRec.ReadOnly = True
        Me.RecRec.Width = 55
        '
        'RecYds
        '
        Me.RecYds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecYds.DataPropertyName = "RecYds"
        Me.RecYds.HeaderText = "Rec Yds"
        Me.RecYds.Name = "RecYds"
        Me.RecYds.ReadOnly = True
        Me.RecYds.Width = 77
        '
        'RecYPC
        '
        Me.RecYPC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecYPC.DataPropertyName = "RecYPC"
        DataGridViewCellStyle4.Format = "N1"
        DataGridViewCellStyle4.NullValue = "0.0"
        Me.RecYPC.DefaultCellStyle = DataGridViewCellStyle4
        Me.RecYPC.HeaderText = "Rec YPC"
        Me.RecYPC.Name = "RecYPC"
        Me.RecYPC.ReadOnly = True
        Me.RecYPC.Width = 80
        '
        'RecYPG
        '
        Me.RecYPG.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecYPG.DataPropertyName = "RecYPG"
        DataGridViewCellStyle12.Format = "N1"
        DataGridViewCellStyle12.NullValue = "0.0"
        Me.RecYPG.DefaultCellStyle = DataGridViewCellStyle12
        Me.RecYPG.HeaderText = "Rec YPG"
        Me.RecYPG.Name = "RecYPG"
        Me.RecYPG.ReadOnly = True
        Me.RecYPG.Width = 80
        '
        'RecLong
        '
        Me.RecLong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecLong.DataPropertyName = "RecLong"
        Me.RecLong.HeaderText = "Rec Long"
        Me.RecLong.Name = "RecLong"
        Me.RecLong.ReadOnly = True
        Me.RecLong.Width = 85
        '
        'RecYAC
        '
        Me.RecYAC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecYAC.DataPropertyName = "RecYAC"
        Me.RecYAC.HeaderText = "Rec YAC"
        Me.RecYAC.Name = "RecYAC"
        Me.RecYAC.ReadOnly = True
        Me.RecYAC.Width = 81
        '
        'RecTD
        '
        Me.RecTD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecTD.DataPropertyName = "RecTD"
        Me.RecTD.HeaderText = "Rec TD"
        Me.RecTD.Name = "RecTD"
        Me.RecTD.ReadOnly = True
        Me.RecTD.Width = 73
        '
        'RecDrops
        '
        Me.RecDrops.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecDrops.DataPropertyName = "RecDrops"
        Me.RecDrops.HeaderText = "Rec Drops"
        Me.RecDrops.Name = "RecDrops"
        Me.RecDrops.ReadOnly = True
        Me.RecDrops.Width = 89
        '
        'RecAtt
        '
        Me.RecAtt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecAtt.DataPropertyName = "RecAtt"
        Me.RecAtt.HeaderText = "Rec Att"
        Me.RecAtt.Name = "RecAtt"
        Me.RecAtt.ReadOnly = True
        Me.RecAtt.Width = 74
        '
        'RecFD
        '
        Me.RecFD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecFD.DataPropertyName = "RecFD"
        Me.RecFD.HeaderText = "Rec FD"
        Me.RecFD.Name = "RecFD"
        Me.RecFD.ReadOnly = True
        Me.RecFD.Width = 72
        '
        'RecPAT
        '
        Me.RecPAT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecPAT.DataPropertyName = "RecPAT"
        Me.RecPAT.HeaderText = "Rec PAT"
        Me.RecPAT.Name = "RecPAT"
        Me.RecPAT.ReadOnly = True
        Me.RecPAT.Width = 80
        '
        'ABDataGridViewTextBoxColumn1
        '
        Me.ABDataGridViewTextBoxColumn1.DataPropertyName = "AB"
        Me.ABDataGridViewTextBoxColumn1.HeaderText = "AB"
        Me.ABDataGridViewTextBoxColumn1.Name = "ABDataGridViewTextBoxColumn1"
        Me.ABDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SortablePlayerNameDataGridViewTextBoxColumn
        '
        Me.SortablePlayerNameDataGridViewTextBoxColumn.DataPropertyName = "SortablePlayerName"
        Me.SortablePlayerNameDataGridViewTextBoxColumn.HeaderText = "SortablePlayerName"
        Me.SortablePlayerNameDataGridViewTextBoxColumn.Name = "SortablePlayerNameDataGridView" & _
            "TextBoxColumn"
        Me.SortablePlayerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "FSB"
        Me.DataGridViewTextBoxColumn1.HeaderText = "FSB"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FInnStringDataGridViewTextBoxColumn
        '
        Me.FInnStringDataGridViewTextBoxColumn.DataPropertyName = "FInnString"
        Me.FInnStringDataGridViewTextBoxColumn.HeaderText = "FInnString"
        Me.FInnStringDataGridViewTextBoxColumn.Name = "FInnStringDataGridViewTextBoxColum" & _
            "n"
        Me.FInnStringDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PStrikesDataGridViewTextBoxColumn
        '
        Me.PStrikesDataGridViewTextBoxColumn.DataPropertyName = "PStrikes"
        Me.PStrikesDataGridViewTextBoxColumn.HeaderText = "PStrikes"
        Me.PStrikesDataGridViewTextBoxColumn.Name = "PStrikesDataGridViewTextBoxColumn"
        Me.PStrikesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FInnOutsDataGridViewTextBoxColumn
        '
        Me.FInnOutsDataGridViewTextBoxColumn.DataPropertyName = "FInnOuts"
        Me.FInnOutsDataGridViewTextBoxColumn.HeaderText = "FInnOuts"
        Me.FInnOutsDataGridViewTextBoxColumn.Name = "FInnOutsDataGridViewTextBoxColumn"
        Me.FInnOutsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HRDataGridViewTextBoxColumn1
        '
        Me.HRDataGridViewTextBoxColumn1.DataPropertyName = "HR"
        Me.HRDataGridViewTextBoxColumn1.HeaderText = "HR"
        Me.HRDataGridViewTextBoxColumn1.Name = "HRDataGridViewTextBoxColumn1"
        Me.HRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PGBDataGridViewTextBoxColumn
        '
        Me.PGBDataGridViewTextBoxColumn.DataPropertyName = "PGB"
        Me.PGBDataGridViewTextBoxColumn.HeaderText = "PGB"
        Me.PGBDataGridViewTextBoxColumn.Name = "PGBDataGridViewTextBoxColumn"
        Me.PGBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlayerDataGridViewTextBoxColumn
        '
        Me.PlayerDataGridViewTextBoxColumn.DataPropertyName = "Player"
        Me.PlayerDataGridViewTextBoxColumn.HeaderText = "Player"
        Me.PlayerDataGridViewTextBoxColumn.Name = "PlayerDataGridViewTextBoxColumn"
        Me.PlayerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TriplesDataGridViewTextBoxColumn1
        '
        Me.TriplesDataGridViewTextBoxColumn1.DataPropertyName = "Triples"
        Me.TriplesDataGridViewTextBoxColumn1.HeaderText = "Triples"
        Me.TriplesDataGridViewTextBoxColumn1.Name = "TriplesDataGridViewTextBoxColumn1"
        Me.TriplesDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PIPDataGridViewTextBoxColumn
        '
        Me.PIPDataGridViewTextBoxColumn.DataPropertyName = "PIP"
        Me.PIPDataGridViewTextBoxColumn.HeaderText = "PIP"
        Me.PIPDataGridViewTextBoxColumn.Name = "PIPDataGridViewTextBoxColumn"
        Me.PIPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PERDataGridViewTextBoxColumn
        '
        Me.PERDataGridViewTextBoxColumn.DataPropertyName = "PER"
        Me.PERDataGridViewTextBoxColumn.HeaderText = "PER"
        Me.PERDataGridViewTextBoxColumn.Name = "PERDataGridViewTextBoxColumn"
        Me.PERDataGridViewTextBoxColumn.ReadOnly = True
        '
        'XBDataGridViewTextBoxColumn1
        '
        Me.XBDataGridViewTextBoxColumn1.DataPropertyName = "XB"
        Me.XBDataGridViewTextBoxColumn1.HeaderText = "XB"
        Me.XBDataGridViewTextBoxColumn1.Name = "XBDataGridViewTextBoxColumn1"
        Me.XBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'RDataGridViewTextBoxColumn1
        '
        Me.RDataGridViewTextBoxColumn1.DataPropertyName = "R"
        Me.RDataGridViewTextBoxColumn1.HeaderText = "R"
        Me.RDataGridViewTextBoxColumn1.Name = "RDataGridViewTextBoxColumn1"
        Me.RDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TBDataGridViewTextBoxColumn1
        '
        Me.TBDataGridViewTextBoxColumn1.DataPropertyName = "TB"
        Me.TBDataGridViewTextBoxColumn1.HeaderText = "TB"
        Me.TBDataGridViewTextBoxColumn1.Name = "TBDataGridViewTextBoxColumn1"
        Me.TBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FADataGridViewTextBoxColumn
        '
        Me.FADataGridViewTextBoxColumn.DataPropertyName = "FA"
        Me.FADataGridViewTextBoxColumn.HeaderText = "FA"
        Me.FADataGridViewTextBoxColumn.Name = "FADataGridViewTextBoxColumn"
        Me.FADataGridViewTextBoxColumn.ReadOnly = True
        '
        'FCDataGridViewTextBoxColumn1
        '
        Me.FCDataGridViewTextBoxColumn1.DataPropertyName = "FC"
        Me.FCDataGridViewTextBoxColumn1.HeaderText = "FC"
        Me.FCDataGridViewTextBoxColumn1.Name = "FCDataGridViewTextBoxColumn1"
        Me.FCDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KDataGridViewTextBoxColumn1
        '
        Me.KDataGridViewTextBoxColumn1.DataPropertyName = "K"
        Me.KDataGridViewTextBoxColumn1.HeaderText = "K"
        Me.KDataGridViewTextBoxColumn1.Name = "KDataGridViewTextBoxColumn1"
        Me.KDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'HDataGridViewTextBoxColumn1
        '
        Me.HDataGridViewTextBoxColumn1.DataPropertyName = "H"
        Me.HDataGridViewTextBoxColumn1.HeaderText = "H"
        Me.HDataGridViewTextBoxColumn1.Name = "HDataGridViewTextBoxColumn1"
        Me.HDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PAppDataGridViewTextBoxColumn
        '
        Me.PAppDataGridViewTextBoxColumn.DataPropertyName = "PApp"
        Me.PAppDataGridViewTextBoxColumn.HeaderText = "PApp"
        Me.PAppDataGridViewTextBoxColumn.Name = "PAppDataGridViewTextBoxColumn"
        Me.PAppDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PBBDataGridViewTextBoxColumn
        '
        Me.PBBDataGridViewTextBoxColumn.DataPropertyName = "PBB"
        Me.PBBDataGridViewTextBoxColumn.HeaderText = "PBB"
        Me.PBBDataGridViewTextBoxColumn.Name = "PBBDataGridViewTextBoxColumn"
        Me.PBBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RBIDataGridViewTextBoxColumn1
        '
        Me.RBIDataGridViewTextBoxColumn1.DataPropertyName = "RBI"
        Me.RBIDataGridViewTextBoxColumn1.HeaderText = "RBI"
        Me.RBIDataGridViewTextBoxColumn1.Name = "RBIDataGridViewTextBoxColumn1"
        Me.RBIDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PBFDataGridViewTextBoxColumn
        '
        Me.PBFDataGridViewTextBoxColumn.DataPropertyName = "PBF"
        Me.PBFDataGridViewTextBoxColumn.HeaderText = "PBF"
        Me.PBFDataGridViewTextBoxColumn.Name = "PBFDataGridViewTextBoxColumn"
        Me.PBFDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AVGDataGridViewTextBoxColumn1
        '
        Me.AVGDataGridViewTextBoxColumn1.DataPropertyName = "AVG"
        Me.AVGDataGridViewTextBoxColumn1.HeaderText = "AVG"
        Me.AVGDataGridViewTextBoxColumn1.Name = "AVGDataGridViewTextBoxColumn1"
        Me.AVGDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OBPDataGridViewTextBoxColumn1
        '
        Me.OBPDataGridViewTextBoxColumn1.DataPropertyName = "OBP"
        Me.OBPDataGridViewTextBoxColumn1.HeaderText = "OBP"
        Me.OBPDataGridViewTextBoxColumn1.Name = "OBPDataGridViewTextBoxColumn1"
        Me.OBPDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DoublesDataGridViewTextBoxColumn1
        '
        Me.DoublesDataGridViewTextBoxColumn1.DataPropertyName = "Doubles"
        Me.DoublesDataGridViewTextBoxColumn1.HeaderText = "Doubles"
        Me.DoublesDataGridViewTextBoxColumn1.Name = "DoublesDataGridViewTextBoxColumn1"
        Me.DoublesDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SACDataGridViewTextBoxColumn1
        '
        Me.SACDataGridViewTextBoxColumn1.DataPropertyName = "SAC"
        Me.SACDataGridViewTextBoxColumn1.HeaderText = "SAC"
        Me.SACDataGridViewTextBoxColumn1.Name = "SACDataGridViewTextBoxColumn1"
        Me.SACDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SLGDataGridViewTextBoxColumn1
        '
        Me.SLGDataGridViewTextBoxColumn1.DataPropertyName = "SLG"
        Me.SLGDataGridViewTextBoxColumn1.HeaderText = "SLG"
        Me.SLGDataGridViewTextBoxColumn1.Name = "SLGDataGridViewTextBoxColumn1"
        Me.SLGDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OBDataGridViewTextBoxColumn1
        '
        Me.OBDataGridViewTextBoxColumn1.DataPropertyName = "OB"
        Me.OBDataGridViewTextBoxColumn1.HeaderText = "OB"
        Me.OBDataGridViewTextBoxColumn1.Name = "OBDataGridViewTextBoxColumn1"
        Me.OBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'HBPDataGridViewTextBoxColumn1
        '
        Me.HBPDataGridViewTextBoxColumn1.DataPropertyName = "HBP"
        Me.HBPDataGridViewTextBoxColumn1.HeaderText = "HBP"
        Me.HBPDataGridViewTextBoxColumn1.Name = "HBPDataGridViewTextBoxColumn1"
        Me.HBPDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FDPDataGridViewTextBoxColumn
        '
        Me.FDPDataGridViewTextBoxColumn.DataPropertyName = "FDP"
        Me.FDPDataGridViewTextBoxColumn.HeaderText = "FDP"
        Me.FDPDataGridViewTextBoxColumn.Name = "FDPDataGridViewTextBoxColumn"
        Me.FDPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PCGDataGridViewTextBoxColumn
        '
        Me.PCGDataGridViewTextBoxColumn.DataPropertyName = "PCG"
        Me.PCGDataGridViewTextBoxColumn.HeaderText = "PCG"
        Me.PCGDataGridViewTextBoxColumn.Name = "PCGDataGridViewTextBoxColumn"
        Me.PCGDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PIPOutsDataGridViewTextBoxColumn
        '
        Me.PIPOutsDataGridViewTextBoxColumn.DataPropertyName = "PIPOuts"
        Me.PIPOutsDataGridViewTextBoxColumn.HeaderText = "PIPOuts"
        Me.PIPOutsDataGridViewTextBoxColumn.Name = "PIPOutsDataGridViewTextBoxColumn"
        Me.PIPOutsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FPODataGridViewTextBoxColumn
        '
        Me.FPODataGridViewTextBoxColumn.DataPropertyName = "FPO"
        Me.FPODataGridViewTextBoxColumn.HeaderText = "FPO"
        Me.FPODataGridViewTextBoxColumn.Name = "FPODataGridViewTextBoxColumn"
        Me.FPODataGridViewTextBoxColumn.ReadOnly = True
        '
        'SinglesDataGridViewTextBoxColumn1
        '
        Me.SinglesDataGridViewTextBoxColumn1.DataPropertyName = "Singles"
        Me.SinglesDataGridViewTextBoxColumn1.HeaderText = "Singles"
        Me.SinglesDataGridViewTextBoxColumn1.Name = "SinglesDataGridViewTextBoxColumn1"
        Me.SinglesDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PSinglesDataGridViewTextBoxColumn
        '
        Me.PSinglesDataGridViewTextBoxColumn.DataPropertyName = "PSingles"
        Me.PSinglesDataGridViewTextBoxColumn.HeaderText = "PSingles"
        Me.PSinglesDataGridViewTextBoxColumn.Name = "PSinglesDataGridViewTextBoxColumn"
        Me.PSinglesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PKDataGridViewTextBoxColumn
        '
        Me.PKDataGridViewTextBoxColumn.DataPropertyName = "PK"
        Me.PKDataGridViewTextBoxColumn.HeaderText = "PK"
        Me.PKDataGridViewTextBoxColumn.Name = "PKDataGridViewTextBoxColumn"
        Me.PKDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "FCS"
        Me.DataGridViewTextBoxColumn24.HeaderText = "FCS"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "FPB"
        Me.DataGridViewTextBoxColumn31.HeaderText = "FPB"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'PADataGridViewTextBoxColumn1
        '
        Me.PADataGridViewTextBoxColumn1.DataPropertyName = "PA"
        Me.PADataGridViewTextBoxColumn1.HeaderText = "PA"
        Me.PADataGridViewTextBoxColumn1.Name = "PADataGridViewTextBoxColumn1"
        Me.PADataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FInnDataGridViewTextBoxColumn
        '
        Me.FInnDataGridViewTextBoxColumn.DataPropertyName = "FInn"
        Me.FInnDataGridViewTextBoxColumn.HeaderText = "FInn"
        Me.FInnDataGridViewTextBoxColumn.Name = "FInnDataGridViewTextBoxColumn"
        Me.FInnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FEDataGridViewTextBoxColumn
        '
        Me.FEDataGridViewTextBoxColumn.DataPropertyName = "FE"
        Me.FEDataGridViewTextBoxColumn.HeaderText = "FE"
        Me.FEDataGridViewTextBoxColumn.Name = "FEDataGridViewTextBoxColumn"
        Me.FEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PRDataGridViewTextBoxColumn
        '
        Me.PRDataGridViewTextBoxColumn.DataPropertyName = "PR"
        Me.PRDataGridViewTextBoxColumn.HeaderText = "PR"
        Me.PRDataGridViewTextBoxColumn.Name = "PRDataGridViewTextBoxColumn"
        Me.PRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GameDataGridViewTextBoxColumn
        '
        Me.GameDataGridViewTextBoxColumn.DataPropertyName = "Game"
        Me.GameDataGridViewTextBoxColumn.HeaderText = "Game"
        Me.GameDataGridViewTextBoxColumn.Name = "GameDataGridViewTextBoxColumn"
        Me.GameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlayerNameDataGridViewTextBoxColumn
        '
        Me.PlayerNameDataGridViewTextBoxColumn.DataPropertyName = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn.HeaderText = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn.Name = "PlayerNameDataGridViewTextBoxColum" & _
            "n"
        Me.PlayerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SBDataGridViewTextBoxColumn1
        '
        Me.SBDataGridViewTextBoxColumn1.DataPropertyName = "SB"
        Me.SBDataGridViewTextBoxColumn1.HeaderText = "SB"
        Me.SBDataGridViewTextBoxColumn1.Name = "SBDataGridViewTextBoxColumn1"
        Me.SBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        Me.LocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OpponentDataGridViewTextBoxColumn
        '
        Me.OpponentDataGridViewTextBoxColumn.DataPropertyName = "Opponent"
        Me.OpponentDataGridViewTextBoxColumn.HeaderText = "Opponent"
        Me.OpponentDataGridViewTextBoxColumn.Name = "OpponentDataGridViewTextBoxColumn"
        Me.OpponentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PWPDataGridViewTextBoxColumn
        '
        Me.PWPDataGridViewTextBoxColumn.DataPropertyName = "PWP"
        Me.PWPDataGridViewTextBoxColumn.HeaderText = "PWP"
        Me.PWPDataGridViewTextBoxColumn.Name = "PWPDataGridViewTextBoxColumn"
        Me.PWPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SeasonDataGridViewTextBoxColumn
        '
        Me.SeasonDataGridViewTextBoxColumn.DataPropertyName = "Season"
        Me.SeasonDataGridViewTextBoxColumn.HeaderText = "Season"
        Me.SeasonDataGridViewTextBoxColumn.Name = "SeasonDataGridViewTextBoxColumn"
        Me.SeasonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PSavesDataGridViewTextBoxColumn
        '
        Me.PSavesDataGridViewTextBoxColumn.DataPropertyName = "PSaves"
        Me.PSavesDataGridViewTextBoxColumn.HeaderText = "PSaves"
        Me.PSavesDataGridViewTextBoxColumn.Name = "PSavesDataGridViewTextBoxColumn"
        Me.PSavesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FLDPDataGridViewTextBoxColumn
        '
        Me.FLDPDataGridViewTextBoxColumn.DataPropertyName = "FLDP"
        Me.FLDPDataGridViewTextBoxColumn.HeaderText = "FLDP"
        Me.FLDPDataGridViewTextBoxColumn.Name = "FLDPDataGridViewTextBoxColumn"
        Me.FLDPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PIPInningsDataGridViewTextBoxColumn
        '
        Me.PIPInningsDataGridViewTextBoxColumn.DataPropertyName = "PIPInnings"
        Me.PIPInningsDataGridViewTextBoxColumn.HeaderText = "PIPInnings"
        Me.PIPInningsDataGridViewTextBoxColumn.Name = "PIPInningsDataGridViewTextBoxColum" & _
            "n"
        Me.PIPInningsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ROEDataGridViewTextBoxColumn1
        '
        Me.ROEDataGridViewTextBoxColumn1.DataPropertyName = "ROE"
        Me.ROEDataGridViewTextBoxColumn1.HeaderText = "ROE"
        Me.ROEDataGridViewTextBoxColumn1.Name = "ROEDataGridViewTextBoxColumn1"
        Me.ROEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PTriplesDataGridViewTextBoxColumn
        '
        Me.PTriplesDataGridViewTextBoxColumn.DataPropertyName = "PTriples"
        Me.PTriplesDataGridViewTextBoxColumn.HeaderText = "PTriples"
        Me.PTriplesDataGridViewTextBoxColumn.Name = "PTriplesDataGridViewTextBoxColumn"
        Me.PTriplesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PHBPDataGridViewTextBoxColumn
        '
        Me.PHBPDataGridViewTextBoxColumn.DataPropertyName = "PHBP"
        Me.PHBPDataGridViewTextBoxColumn.HeaderText = "PHBP"
        Me.PHBPDataGridViewTextBoxColumn.Name = "PHBPDataGridViewTextBoxColumn"
        Me.PHBPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FTCDataGridViewTextBoxColumn
        '
        Me.FTCDataGridViewTextBoxColumn.DataPropertyName = "FTC"
        Me.FTCDataGridViewTextBoxColumn.HeaderText = "FTC"
        Me.FTCDataGridViewTextBoxColumn.Name = "FTCDataGridViewTextBoxColumn"
        Me.FTCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PIPStringDataGridViewTextBoxColumn
        '
        Me.PIPStringDataGridViewTextBoxColumn.DataPropertyName = "PIPString"
        Me.PIPStringDataGridViewTextBoxColumn.HeaderText = "PIPString"
        Me.PIPStringDataGridViewTextBoxColumn.Name = "PIPStringDataGridViewTextBoxColumn"
        Me.PIPStringDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PHRDataGridViewTextBoxColumn
        '
        Me.PHRDataGridViewTextBoxColumn.DataPropertyName = "PHR"
        Me.PHRDataGridViewTextBoxColumn.HeaderText = "PHR"
        Me.PHRDataGridViewTextBoxColumn.Name = "PHRDataGridViewTextBoxColumn"
        Me.PHRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLossesDataGridViewTextBoxColumn
        '
        Me.PLossesDataGridViewTextBoxColumn.DataPropertyName = "PLosses"
        Me.PLossesDataGridViewTextBoxColumn.HeaderText = "PLosses"
        Me.PLossesDataGridViewTextBoxColumn.Name = "PLossesDataGridViewTextBoxColumn"
        Me.PLossesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FInnInningsDataGridViewTextBoxColumn
        '
        Me.FInnInningsDataGridViewTextBoxColumn.DataPropertyName = "FInnInnings"
        Me.FInnInningsDataGridViewTextBoxColumn.HeaderText = "FInnInnings"
        Me.FInnInningsDataGridViewTextBoxColumn.Name = "FInnInningsDataGridViewTextBoxColu" & _
            "mn"
        Me.FInnInningsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BBDataGridViewTextBoxColumn1
        '
        Me.BBDataGridViewTextBoxColumn1.DataPropertyName = "BB"
        Me.BBDataGridViewTextBoxColumn1.HeaderText = "BB"
        Me.BBDataGridViewTextBoxColumn1.Name = "BBDataGridViewTextBoxColumn1"
        Me.BBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PBallsDataGridViewTextBoxColumn
        '
        Me.PBallsDataGridViewTextBoxColumn.DataPropertyName = "PBalls"
        Me.PBallsDataGridViewTextBoxColumn.HeaderText = "PBalls"
        Me.PBallsDataGridViewTextBoxColumn.Name = "PBallsDataGridViewTextBoxColumn"
        Me.PBallsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GameDateDataGridViewTextBoxColumn
        '
        Me.GameDateDataGridViewTextBoxColumn.DataPropertyName = "GameDate"
        Me.GameDateDataGridViewTextBoxColumn.HeaderText = "GameDate"
        Me.GameDateDataGridViewTextBoxColumn.Name = "GameDateDataGridViewTextBoxColumn"
        Me.GameDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PDoublesDataGridViewTextBoxColumn
        '
        Me.PDoublesDataGridViewTextBoxColumn.DataPropertyName = "PDoubles"
        Me.PDoublesDataGridViewTextBoxColumn.HeaderText = "PDoubles"
        Me.PDoublesDataGridViewTextBoxColumn.Name = "PDoublesDataGridViewTextBoxColumn"
        Me.PDoublesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PFBDataGridViewTextBoxColumn
        '
        Me.PFBDataGridViewTextBoxColumn.DataPropertyName = "PFB"
        Me.PFBDataGridViewTextBoxColumn.HeaderText = "PFB"
        Me.PFBDataGridViewTextBoxColumn.Name = "PFBDataGridViewTextBoxColumn"
        Me.PFBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PERADataGridViewTextBoxColumn
        '
        Me.PERADataGridViewTextBoxColumn.DataPropertyName = "PERA"
        Me.PERADataGridViewTextBoxColumn.HeaderText = "PERA"
        Me.PERADataGridViewTextBoxColumn.Name = "PERADataGridViewTextBoxColumn"
        Me.PERADataGridViewTextBoxColumn.ReadOnly = True
        '
        'SBPDataGridViewTextBoxColumn1
        '
        Me.SBPDataGridViewTextBoxColumn1.DataPropertyName = "SBP"
        Me.SBPDataGridViewTextBoxColumn1.HeaderText = "SBP"
        Me.SBPDataGridViewTextBoxColumn1.Name = "SBPDataGridViewTextBoxColumn1"
        Me.SBPDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CSDataGridViewTextBoxColumn1
        '
        Me.CSDataGridViewTextBoxColumn1.DataPropertyName = "CS"
        Me.CSDataGridViewTextBoxColumn1.HeaderText = "CS"
        Me.CSDataGridViewTextBoxColumn1.Name = "CSDataGridViewTextBoxColumn1"
        Me.CSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PWinsDataGridViewTextBoxColumn
        '
        Me.PWinsDataGridViewTextBoxColumn.DataPropertyName = "PWins"
        Me.PWinsDataGridViewTextBoxColumn.HeaderText = "PWins"
        Me.PWinsDataGridViewTextBoxColumn.Name = "PWinsDataGridViewTextBoxColumn"
        Me.PWinsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OffenseNameCol
        '
        Me.OffenseNameCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.OffenseNameCol.DataPropertyName = "PlayerName"
        Me.OffenseNameCol.Frozen = True
        Me.OffenseNameCol.HeaderText = "Player"
        Me.OffenseNameCol.Name = "OffenseNameCol"
        Me.OffenseNameCol.ReadOnly = True
        Me.OffenseNameCol.Width = 68
        '
        'StatViewBindingSource
        '
        Me.StatViewBindingSource.DataSource = GetType(StatView)
        '
        'GDataGridViewTextBoxColumn2
        '
        Me.GDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.GDataGridViewTextBoxColumn2.DataPropertyName = "G"
        Me.GDataGridViewTextBoxColumn2.HeaderText = "G"
        Me.GDataGridViewTextBoxColumn2.Name = "GDataGridViewTextBoxColumn2"
        Me.GDataGridViewTextBoxColumn2.ReadOnly = True
        Me.GDataGridViewTextBoxColumn2.Width = 44
        '
        'DefSoloDataGridViewTextBoxColumn1
        '
        Me.DefSoloDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefSoloDataGridViewTextBoxColumn1.DataPropertyName = "DefSolo"
        Me.DefSoloDataGridViewTextBoxColumn1.HeaderText = "Solo"
        Me.DefSoloDataGridViewTextBoxColumn1.Name = "DefSoloDataGridViewTextBoxColumn1"
        Me.DefSoloDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefSoloDataGridViewTextBoxColumn1.Width = 59
        '
        'DefAstDataGridViewTextBoxColumn1
        '
        Me.DefAstDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefAstDataGridViewTextBoxColumn1.DataPropertyName = "DefAst"
        Me.DefAstDataGridViewTextBoxColumn1.HeaderText = "Ast"
        Me.DefAstDataGridViewTextBoxColumn1.Name = "DefAstDataGridViewTextBoxColumn1"
        Me.DefAstDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefAstDataGridViewTextBoxColumn1.Width = 53
        '
        'DefTklDataGridViewTextBoxColumn1
        '
        Me.DefTklDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefTklDataGridViewTextBoxColumn1.DataPropertyName = "DefTkl"
        Me.DefTklDataGridViewTextBoxColumn1.HeaderText = "Tkl"
        Me.DefTklDataGridViewTextBoxColumn1.Name = "DefTklDataGridViewTextBoxColumn1"
        Me.DefTklDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefTklDataGridViewTextBoxColumn1.Width = 52
        '
        'DefSackDataGridViewTextBoxColumn1
        '
        Me.DefSackDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefSackDataGridViewTextBoxColumn1.DataPropertyName = "DefSack"
        DataGridViewCellStyle5.Format = "N1"
        DataGridViewCellStyle5.NullValue = "0.0"
        Me.DefSackDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DefSackDataGridViewTextBoxColumn1.HeaderText = "Sack"
        Me.DefSackDataGridViewTextBoxColumn1.Name = "DefSackDataGridViewTextBoxColumn1"
        Me.DefSackDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefSackDataGridViewTextBoxColumn1.Width = 60
        '
        'DefTFLDataGridViewTextBoxColumn1
        '
        Me.DefTFLDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefTFLDataGridViewTextBoxColumn1.DataPropertyName = "DefTFL"
        Me.DefTFLDataGridViewTextBoxColumn1.HeaderText = "TFL"
        Me.DefTFLDataGridViewTextBoxColumn1.Name = "DefTFLDataGridViewTextBoxColumn1"
        Me.DefTFLDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefTFLDataGridViewTextBoxColumn1.Width = 55
        '
        'DefIntDataGridViewTextBoxColumn1
        '
        Me.DefIntDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefIntDataGridViewTextBoxColumn1.DataPropertyName = "DefInt"
        Me.DefIntDataGridViewTextBoxColumn1.HeaderText = "Int"
        Me.DefIntDataGridViewTextBoxColumn1.Name = "DefIntDataGridViewTextBoxColumn1"
        Me.DefIntDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefIntDataGridViewTextBoxColumn1.Width = 50
        '
        'DefIntYdsDataGridViewTextBoxColumn1
        '
        Me.DefIntYdsDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefIntYdsDataGridViewTextBoxColumn1.DataPropertyName = "DefIntYds"
        Me.DefIntYdsDataGridViewTextBoxColumn1.HeaderText = "Int Yds"
        Me.DefIntYdsDataGridViewTextBoxColumn1.Name = "DefIntYdsDataGridViewTextBoxColumn1"
        Me.DefIntYdsDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefIntYdsDataGridViewTextBoxColumn1.Width = 72
        '
        'DefIntTDDataGridViewTextBoxColumn1
        '
        Me.DefIntTDDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefIntTDDataGridViewTextBoxColumn1.DataPropertyName = "DefIntTD"
        Me.DefIntTDDataGridViewTextBoxColumn1.HeaderText = "Int TD"
        Me.DefIntTDDataGridViewTextBoxColumn1.Name = "DefIntTDDataGridViewTextBoxColumn1"
        Me.DefIntTDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefIntTDDataGridViewTextBoxColumn1.Width = 68
        '
        'DefFFDataGridViewTextBoxColumn1
        '
        Me.DefFFDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefFFDataGridViewTextBoxColumn1.DataPropertyName = "DefFF"
        Me.DefFFDataGridViewTextBoxColumn1.HeaderText = "Frc Fum"
        Me.DefFFDataGridViewTextBoxColumn1.Name = "DefFFDataGridViewTextBoxColumn1"
        Me.DefFFDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefFFDataGridViewTextBoxColumn1.Width = 79
        '
        'DefFRDataGridViewTextBoxColumn1
        '
        Me.DefFRDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefFRDataGridViewTextBoxColumn1.DataPropertyName = "DefFR"
        Me.DefFRDataGridViewTextBoxColumn1.HeaderText = "Fum Rec"
        Me.DefFRDataGridViewTextBoxColumn1.Name = "DefFRDataGridViewTextBoxColumn1"
        Me.DefFRDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefFRDataGridViewTextBoxColumn1.Width = 82
        '
        'DefFRYDataGridViewTextBoxColumn1
        '
        Me.DefFRYDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefFRYDataGridViewTextBoxColumn1.DataPropertyName = "DefFRY"
        Me.DefFRYDataGridViewTextBoxColumn1.HeaderText = "Fum Rec Yds"
        Me.DefFRYDataGridViewTextBoxColumn1.Name = "DefFRYDataGridViewTextBoxColumn1"
        Me.DefFRYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefFRYDataGridViewTextBoxColumn1.Width = 104
        '
        'DefFRTDDataGridViewTextBoxColumn1
        '
        Me.DefFRTDDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefFRTDDataGridViewTextBoxColumn1.DataPropertyName = "DefFRTD"
        Me.DefFRTDDataGridViewTextBoxColumn1.HeaderText = "Fum Rec TD"
        Me.DefFRTDDataGridViewTextBoxColumn1.Name = "DefFRTDDataGridViewTextBoxColumn1"
        Me.DefFRTDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DefPenDataGridViewTextBoxColumn1
        '
        Me.DefPenDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefPenDataGridViewTextBoxColumn1.DataPropertyName = "DefPen"
        Me.DefPenDataGridViewTextBoxColumn1.HeaderText = "Def Pen"
        Me.DefPenDataGridViewTextBoxColumn1.Name = "DefPenDataGridViewTextBoxColumn1"
        Me.DefPenDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefPenDataGridViewTextBoxColumn1.Width = 77
        '
        'DefPenYdsDataGridViewTextBoxColumn1
        '
        Me.DefPenYdsDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DefPenYdsDataGridViewTextBoxColumn1.DataPropertyName = "DefPenYds"
        Me.DefPenYdsDataGridViewTextBoxColumn1.HeaderText = "Pen Yds"
        Me.DefPenYdsDataGridViewTextBoxColumn1.Name = "DefPenYdsDataGridViewTextBoxColumn1"
        Me.DefPenYdsDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DefPenYdsDataGridViewTextBoxColumn1.Width = 78
        '
        'Filter1
        '
        Me.Filter1.DBConn = Nothing
        Me.Filter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Filter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Filter1.Location = New System.Drawing.Point(0, 0)
        Me.Filter1.Name = "Filter1"
        Me.Filter1.ShowDate = True
        Me.Filter1.ShowGame = True
        Me.Filter1.ShowGroupBy = True
        Me.Filter1.ShowLocation = True
        Me.Filter1.ShowOpponent = True
        Me.Filter1.ShowPlayer = False
        Me.Filter1.ShowRefreshButton = True
        Me.Filter1.ShowSeason = True
        Me.Filter1.ShowSortBy = False
        Me.Filter1.Size = New System.Drawing.Size(673, 135)
        Me.Filter1.SortByType = Filter.SortType.SortByHitting
        Me.Filter1.StatViewFilter = Nothing
        Me.Filter1.TabIndex = 0
        '
        'STNameCol
        '
        Me.STNameCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STNameCol.DataPropertyName = "PlayerName"
        Me.STNameCol.Frozen = True
        Me.STNameCol.HeaderText = "Player"
        Me.STNameCol.Name = "STNameCol"
        Me.STNameCol.ReadOnly = True
        Me.STNameCol.Width = 68
        '
        'G
        '
        Me.G.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.G.DataPropertyName = "G"
        Me.G.HeaderText = "G"
        Me.G.Name = "G"
        Me.G.ReadOnly = True
        Me.G.Width = 44
        '
        'STKRDataGridViewTextBoxColumn
        '
        Me.STKRDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKRDataGridViewTextBoxColumn.DataPropertyName = "STKR"
        Me.STKRDataGridViewTextBoxColumn.HeaderText = "KR"
        Me.STKRDataGridViewTextBoxColumn.Name = "STKRDataGridViewTextBoxColumn"
        Me.STKRDataGridViewTextBoxColumn.ReadOnly = True
        Me.STKRDataGridViewTextBoxColumn.Width = 50
        '
        'STKRYdsDataGridViewTextBoxColumn
        '
        Me.STKRYdsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKRYdsDataGridViewTextBoxColumn.DataPropertyName = "STKRYds"
        Me.STKRYdsDataGridViewTextBoxColumn.HeaderText = "KR Yds"
        Me.STKRYdsDataGridViewTextBoxColumn.Name = "STKRYdsDataGridViewTextBoxColumn"
        Me.STKRYdsDataGridViewTextBoxColumn.ReadOnly = True
        Me.STKRYdsDataGridViewTextBoxColumn.Width = 72
        '
        'STKRAvgDataGridViewTextBoxColumn
        '
        Me.STKRAvgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKRAvgDataGridViewTextBoxColumn.DataPropertyName = "STKRAvg"
        DataGridViewCellStyle6.Format = "N1"
        DataGridViewCellStyle6.NullValue = "0.0"
        Me.STKRAvgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.STKRAvgDataGridViewTextBoxColumn.HeaderText = "KR Avg"
        Me.STKRAvgDataGridViewTextBoxColumn.Name = "STKRAvgDataGridViewTextBoxColumn"
        Me.STKRAvgDataGridViewTextBoxColumn.ReadOnly = True
        Me.STKRAvgDataGridViewTextBoxColumn.Width = 74
        '
        'STKRLongDataGridViewTextBoxColumn
        '
        Me.STKRLongDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKRLongDataGridViewTextBoxColumn.DataPropertyName = "STKRLong"
        Me.STKRLongDataGridViewTextBoxColumn.HeaderText = "KR Long"
        Me.STKRLongDataGridViewTextBoxColumn.Name = "STKRLongDataGridViewTextBoxColumn"
        Me.STKRLongDataGridViewTextBoxColumn.ReadOnly = True
        Me.STKRLongDataGridViewTextBoxColumn.Width = 80
        '
        'STPRDataGridViewTextBoxColumn
        '
        Me.STPRDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPRDataGridViewTextBoxColumn.DataPropertyName = "STPR"
        Me.STPRDataGridViewTextBoxColumn.HeaderText = "PR"
        Me.STPRDataGridViewTextBoxColumn.Name = "STPRDataGridViewTextBoxColumn"
        Me.STPRDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPRDataGridViewTextBoxColumn.Width = 50
        '
        'STPRYdsDataGridViewTextBoxColumn
        '
        Me.STPRYdsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPRYdsDataGridViewTextBoxColumn.DataPropertyName = "STPRYds"
        Me.STPRYdsDataGridViewTextBoxColumn.HeaderText = "PR Yds"
        Me.STPRYdsDataGridViewTextBoxColumn.Name = "STPRYdsDataGridViewTextBoxColumn"
        Me.STPRYdsDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPRYdsDataGridViewTextBoxColumn.Width = 72
        '
        'STPRAvgDataGridViewTextBoxColumn
        '
        Me.STPRAvgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPRAvgDataGridViewTextBoxColumn.DataPropertyName = "STPRAvg"
        DataGridViewCellStyle7.Format = "N1"
        DataGridViewCellStyle7.NullValue = "0.0"
        Me.STPRAvgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.STPRAvgDataGridViewTextBoxColumn.HeaderText = "PR Avg"
        Me.STPRAvgDataGridViewTextBoxColumn.Name = "STPRAvgDataGridViewTextBoxColumn"
        Me.STPRAvgDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPRAvgDataGridViewTextBoxColumn.Width = 74
        '
        'STPRFCDataGridViewTextBoxColumn
        '
        Me.STPRFCDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPRFCDataGridViewTextBoxColumn.DataPropertyName = "STPRFC"
        Me.STPRFCDataGridViewTextBoxColumn.HeaderText = "FC"
        Me.STPRFCDataGridViewTextBoxColumn.Name = "STPRFCDataGridViewTextBoxColumn"
        Me.STPRFCDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPRFCDataGridViewTextBoxColumn.Width = 50
        '
        'STPRLongDataGridViewTextBoxColumn
        '
        Me.STPRLongDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPRLongDataGridViewTextBoxColumn.DataPropertyName = "STPRLong"
        Me.STPRLongDataGridViewTextBoxColumn.HeaderText = "PR Long"
        Me.STPRLongDataGridViewTextBoxColumn.Name = "STPRLongDataGridViewTextBoxColumn"
        Me.STPRLongDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPRLongDataGridViewTextBoxColumn.Width = 80
        '
        'STPuntsDataGridViewTextBoxColumn
        '
        Me.STPuntsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPuntsDataGridViewTextBoxColumn.DataPropertyName = "STPunts"
        Me.STPuntsDataGridViewTextBoxColumn.HeaderText = "Punts"
        Me.STPuntsDataGridViewTextBoxColumn.Name = "STPuntsDataGridViewTextBoxColumn"
        Me.STPuntsDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPuntsDataGridViewTextBoxColumn.Width = 66
        '
        'STPuntLongDataGridViewTextBoxColumn
        '
        Me.STPuntLongDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPuntLongDataGridViewTextBoxColumn.DataPropertyName = "STPuntLong"
        Me.STPuntLongDataGridViewTextBoxColumn.HeaderText = "Punt Long"
        Me.STPuntLongDataGridViewTextBoxColumn.Name = "STPuntLongDataGridViewTextBoxColumn"
        Me.STPuntLongDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPuntLongDataGridViewTextBoxColumn.Width = 91
        '
        'STPuntYdsDataGridViewTextBoxColumn
        '
        Me.STPuntYdsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPuntYdsDataGridViewTextBoxColumn.DataPropertyName = "STPuntYds"
        Me.STPuntYdsDataGridViewTextBoxColumn.HeaderText = "Punt Yds"
        Me.STPuntYdsDataGridViewTextBoxColumn.Name = "STPuntYdsDataGridViewTextBoxColumn"
        Me.STPuntYdsDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPuntYdsDataGridViewTextBoxColumn.Width = 83
        '
        'STPuntI20DataGridViewTextBoxColumn
        '
        Me.STPuntI20DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPuntI20DataGridViewTextBoxColumn.DataPropertyName = "STPuntI20"
        Me.STPuntI20DataGridViewTextBoxColumn.HeaderText = "Punt <20"
        Me.STPuntI20DataGridViewTextBoxColumn.Name = "STPuntI20DataGridViewTextBoxColumn"
        Me.STPuntI20DataGridViewTextBoxColumn.ReadOnly = True
        Me.STPuntI20DataGridViewTextBoxColumn.Width = 84
        '
        'STPuntAvgDataGridViewTextBoxColumn
        '
        Me.STPuntAvgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPuntAvgDataGridViewTextBoxColumn.DataPropertyName = "STPuntAvg"
        DataGridViewCellStyle8.Format = "N1"
        DataGridViewCellStyle8.NullValue = "0.0"
        Me.STPuntAvgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.STPuntAvgDataGridViewTextBoxColumn.HeaderText = "Punt Avg"
        Me.STPuntAvgDataGridViewTextBoxColumn.Name = "STPuntAvgDataGridViewTextBoxColumn"
        Me.STPuntAvgDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPuntAvgDataGridViewTextBoxColumn.Width = 85
        '
        'STFGBDataGridViewTextBoxColumn
        '
        Me.STFGBDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STFGBDataGridViewTextBoxColumn.DataPropertyName = "STFGB"
        Me.STFGBDataGridViewTextBoxColumn.HeaderText = "FGB"
        Me.STFGBDataGridViewTextBoxColumn.Name = "STFGBDataGridViewTextBoxColumn"
        Me.STFGBDataGridViewTextBoxColumn.ReadOnly = True
        Me.STFGBDataGridViewTextBoxColumn.Width = 57
        '
        'STBKDataGridViewTextBoxColumn
        '
        Me.STBKDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STBKDataGridViewTextBoxColumn.DataPropertyName = "STBK"
        Me.STBKDataGridViewTextBoxColumn.HeaderText = "Blk Kck"
        Me.STBKDataGridViewTextBoxColumn.Name = "STBKDataGridViewTextBoxColumn"
        Me.STBKDataGridViewTextBoxColumn.ReadOnly = True
        Me.STBKDataGridViewTextBoxColumn.Width = 74
        '
        'STFGMDataGridViewTextBoxColumn
        '
        Me.STFGMDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STFGMDataGridViewTextBoxColumn.DataPropertyName = "STFGM"
        Me.STFGMDataGridViewTextBoxColumn.HeaderText = "FG"
        Me.STFGMDataGridViewTextBoxColumn.Name = "STFGMDataGridViewTextBoxColumn"
        Me.STFGMDataGridViewTextBoxColumn.ReadOnly = True
        Me.STFGMDataGridViewTextBoxColumn.Width = 50
        '
        'STFGADataGridViewTextBoxColumn
        '
        Me.STFGADataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STFGADataGridViewTextBoxColumn.DataPropertyName = "STFGA"
        Me.STFGADataGridViewTextBoxColumn.HeaderText = "FG Att "
        Me.STFGADataGridViewTextBoxColumn.Name = "STFGADataGridViewTextBoxColumn"
        Me.STFGADataGridViewTextBoxColumn.ReadOnly = True
        Me.STFGADataGridViewTextBoxColumn.Width = 72
        '
        'STFGPctDataGridViewTextBoxColumn
        '
        Me.STFGPctDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STFGPctDataGridViewTextBoxColumn.DataPropertyName = "STFGPct"
        DataGridViewCellStyle9.Format = "N1"
        DataGridViewCellStyle9.NullValue = "0.0"
        Me.STFGPctDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.STFGPctDataGridViewTextBoxColumn.HeaderText = "FG Pct"
        Me.STFGPctDataGridViewTextBoxColumn.Name = "STFGPctDataGridViewTextBoxColumn"
        Me.STFGPctDataGridViewTextBoxColumn.ReadOnly = True
        Me.STFGPctDataGridViewTextBoxColumn.Width = 70
        '
        'STFGLongDataGridViewTextBoxColumn
        '
        Me.STFGLongDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STFGLongDataGridViewTextBoxColumn.DataPropertyName = "STFGLong"
        Me.STFGLongDataGridViewTextBoxColumn.HeaderText = "FG Long"
        Me.STFGLongDataGridViewTextBoxColumn.Name = "STFGLongDataGridViewTextBoxColumn"
        Me.STFGLongDataGridViewTextBoxColumn.ReadOnly = True
        Me.STFGLongDataGridViewTextBoxColumn.Width = 80
        '
        'STPATDataGridViewTextBoxColumn
        '
        Me.STPATDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPATDataGridViewTextBoxColumn.DataPropertyName = "STPAT"
        Me.STPATDataGridViewTextBoxColumn.HeaderText = "PAT"
        Me.STPATDataGridViewTextBoxColumn.Name = "STPATDataGridViewTextBoxColumn"
        Me.STPATDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPATDataGridViewTextBoxColumn.Width = 58
        '
        'STPATAttDataGridViewTextBoxColumn
        '
        Me.STPATAttDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPATAttDataGridViewTextBoxColumn.DataPropertyName = "STPATAtt"
        Me.STPATAttDataGridViewTextBoxColumn.HeaderText = "PAT Att"
        Me.STPATAttDataGridViewTextBoxColumn.Name = "STPATAttDataGridViewTextBoxColumn"
        Me.STPATAttDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPATAttDataGridViewTextBoxColumn.Width = 77
        '
        'STKO
        '
        Me.STKO.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKO.DataPropertyName = "STKO"
        Me.STKO.HeaderText = "KO"
        Me.STKO.Name = "STKO"
        Me.STKO.ReadOnly = True
        Me.STKO.Width = 52
        '
        'STKOYds
        '
        Me.STKOYds.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKOYds.DataPropertyName = "STKOYds"
        Me.STKOYds.HeaderText = "KO Yds"
        Me.STKOYds.Name = "STKOYds"
        Me.STKOYds.ReadOnly = True
        Me.STKOYds.Width = 74
        '
        'STKOAvg
        '
        Me.STKOAvg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STKOAvg.DataPropertyName = "STKOAvg"
        DataGridViewCellStyle10.Format = "N1"
        Me.STKOAvg.DefaultCellStyle = DataGridViewCellStyle10
        Me.STKOAvg.HeaderText = "KO Avg"
        Me.STKOAvg.Name = "STKOAvg"
        Me.STKOAvg.ReadOnly = True
        Me.STKOAvg.Width = 76
        '
        'STPenDataGridViewTextBoxColumn
        '
        Me.STPenDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPenDataGridViewTextBoxColumn.DataPropertyName = "STPen"
        Me.STPenDataGridViewTextBoxColumn.HeaderText = "Pen"
        Me.STPenDataGridViewTextBoxColumn.Name = "STPenDataGridViewTextBoxColumn"
        Me.STPenDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPenDataGridViewTextBoxColumn.Width = 56
        '
        'STPenYdsDataGridViewTextBoxColumn
        '
        Me.STPenYdsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.STPenYdsDataGridViewTextBoxColumn.DataPropertyName = "STPenYds"
        Me.STPenYdsDataGridViewTextBoxColumn.HeaderText = "Pen Yds"
        Me.STPenYdsDataGridViewTextBoxColumn.Name = "STPenYdsDataGridViewTextBoxColumn"
        Me.STPenYdsDataGridViewTextBoxColumn.ReadOnly = True
        Me.STPenYdsDataGridViewTextBoxColumn.Width = 78
        '
        'frmTeamStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 426)
        Me.Controls.Add(Me.pnlGridHolderPanel)
        Me.Controls.Add(Me.pnlCheckBoxPanel)
        Me.Controls.Add(Me.Filter1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(525, 170)
        Me.Name = "frmTeamStats"
        Me.Text = "Team Stats"
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheckBoxPanel.ResumeLayout(False)
        CType(Me.pnlDefenseGridPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDefenseGridPanel.ResumeLayout(False)
        CType(Me.DefenseGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSTGridPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSTGridPanel.ResumeLayout(False)
        CType(Me.STGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlGridHolderPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGridHolderPanel.ResumeLayout(False)
        CType(Me.pnlOffenseGridPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOffenseGridPanel.ResumeLayout(False)
        CType(Me.OffenseGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents btnOffense As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnDefense As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnST As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents pnlCheckBoxPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlDefenseGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DefenseGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents DefenseNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlSTGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents STGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlGridHolderPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlOffenseGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents OffenseGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pts As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PenYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassComp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassPct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ABDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortablePlayerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FInnStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PStrikesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FInnOutsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HRDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PGBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TriplesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FCDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAppDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RBIDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AVGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoublesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SACDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HBPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PCGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIPOutsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinglesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PSinglesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FInnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpponentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PWPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeasonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PSavesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FLDPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIPInningsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PTriplesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHBPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FTCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIPStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLossesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FInnInningsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBallsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GameDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PDoublesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PFBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PERADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SBPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PWinsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffenseNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefSoloDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefAstDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefTklDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefSackDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefTFLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefIntDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefIntYdsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefIntTDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefFFDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefFRDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefFRYDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefFRTDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefPenDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefPenYdsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Filter1 As Filter

End Class
