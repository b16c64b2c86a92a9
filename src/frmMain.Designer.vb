<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeam = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamPlayers = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamCoaches = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamOpponents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamFields = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamSeasons = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamGames = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTeamPractices = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStats = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatsGameStats = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatsQuickStats = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatsTeamStats = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatsReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.dlgNew = New System.Windows.Forms.SaveFileDialog()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTeam, Me.mnuStats, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileOpen, Me.mnuFileSep1, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "&File"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.Text = "&New..."
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.Text = "&Open..."
        '
        'mnuFileSep1
        '
        Me.mnuFileSep1.Name = "mnuFileSep1"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuTeam
        '
        Me.mnuTeam.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeamPlayers, Me.mnuTeamCoaches, Me.mnuTeamOpponents, Me.mnuTeamFields, Me.mnuTeamSeasons, Me.mnuTeamGames, Me.mnuTeamPractices})
        Me.mnuTeam.Enabled = False
        Me.mnuTeam.Name = "mnuTeam"
        Me.mnuTeam.Text = "&Team"
        '
        'mnuTeamPlayers
        '
        Me.mnuTeamPlayers.Name = "mnuTeamPlayers"
        Me.mnuTeamPlayers.Tag = DataViews.PlayerDataView
        Me.mnuTeamPlayers.Text = "Players"
        '
        'mnuTeamCoaches
        '
        Me.mnuTeamCoaches.Name = "mnuTeamCoaches"
        Me.mnuTeamCoaches.Tag = DataViews.CoachDataView
        Me.mnuTeamCoaches.Text = "Coaches"
        '
        'mnuTeamOpponents
        '
        Me.mnuTeamOpponents.Name = "mnuTeamOpponents"
        Me.mnuTeamOpponents.Tag = DataViews.OpponentDataView
        Me.mnuTeamOpponents.Text = "Opponents"
        '
        'mnuTeamFields
        '
        Me.mnuTeamFields.Name = "mnuTeamFields"
        Me.mnuTeamFields.Tag = DataViews.FieldDataView
        Me.mnuTeamFields.Text = "Fields"
        '
        'mnuTeamSeasons
        '
        Me.mnuTeamSeasons.Name = "mnuTeamSeasons"
        Me.mnuTeamSeasons.Tag = DataViews.GameTypeDataView
        Me.mnuTeamSeasons.Text = "Seasons"
        '
        'mnuTeamGames
        '
        Me.mnuTeamGames.Name = "mnuTeamGames"
        Me.mnuTeamGames.Tag = DataViews.GameDataView
        Me.mnuTeamGames.Text = "Games"
        '
        'mnuTeamPractices
        '
        Me.mnuTeamPractices.Name = "mnuTeamPractices"
        Me.mnuTeamPractices.Tag = DataViews.PracticeDataView
        Me.mnuTeamPractices.Text = "Practices"
        '
        'mnuStats
        '
        Me.mnuStats.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStatsGameStats, Me.mnuStatsQuickStats, Me.mnuStatsTeamStats, Me.mnuStatsReports})
        Me.mnuStats.Enabled = False
        Me.mnuStats.Name = "mnuStats"
        Me.mnuStats.Text = "&Stats"
        '
        'mnuStatsGameStats
        '
        Me.mnuStatsGameStats.Name = "mnuStatsGameStats"
        Me.mnuStatsGameStats.Text = "&Game Stats"
        '
        'mnuStatsQuickStats
        '
        Me.mnuStatsQuickStats.Name = "mnuStatsQuickStats"
        Me.mnuStatsQuickStats.Text = "&Quick Stats"
        '
        'mnuStatsTeamStats
        '
        Me.mnuStatsTeamStats.Name = "mnuStatsTeamStats"
        Me.mnuStatsTeamStats.Text = "&Team Stats"
        '
        'mnuStatsReports
        '
        Me.mnuStatsReports.Name = "mnuStatsReports"
        Me.mnuStatsReports.Text = "&Reports"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Text = "&About..."
        '
        'dlgNew
        '
        Me.dlgNew.DefaultExt = "vdb"
        Me.dlgNew.Filter = "Team files (*.vdb)|*.vdb|All files (*.*)|*.*"
        Me.dlgNew.Title = "New Team File"
        '
        'dlgOpen
        '
        Me.dlgOpen.DefaultExt = "vdb"
        Me.dlgOpen.Filter = "Team files (*.vdb)|*.vdb|All files (*.*)|*.*"
        Me.dlgOpen.Title = "Open Team File"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Football Stat Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamPlayers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamCoaches As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamOpponents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamSeasons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamGames As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamPractices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatsGameStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatsQuickStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatsTeamStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatsReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlgNew As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
End Class
