<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filter
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.FilterFlowBox = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupByPanel = New System.Windows.Forms.Panel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cmbGroupBy = New System.Windows.Forms.ComboBox()
        Me.SortByPanel = New System.Windows.Forms.Panel()
        Me.cmbSortDirection = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cmbSortBy = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PlayerPanel = New System.Windows.Forms.Panel()
        Me.cmbPlayers = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GamePanel = New System.Windows.Forms.Panel()
        Me.cmbGames = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OpponentPanel = New System.Windows.Forms.Panel()
        Me.cmbOpponents = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SeasonPanel = New System.Windows.Forms.Panel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cmbSeasons = New System.Windows.Forms.ComboBox()
        Me.LocationPanel = New System.Windows.Forms.Panel()
        Me.cmbLocations = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DatePanel = New System.Windows.Forms.Panel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RefreshPanel = New System.Windows.Forms.Panel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.FilterFlowBox.SuspendLayout()
        Me.GroupByPanel.SuspendLayout()
        Me.SortByPanel.SuspendLayout()
        Me.PlayerPanel.SuspendLayout()
        Me.GamePanel.SuspendLayout()
        Me.OpponentPanel.SuspendLayout()
        Me.SeasonPanel.SuspendLayout()
        Me.LocationPanel.SuspendLayout()
        Me.DatePanel.SuspendLayout()
        Me.RefreshPanel.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup1.GroupBackStyle = CType(52, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroup1.GroupBorderStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroup1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.FilterFlowBox)
        Me.KryptonGroup1.Size = New System.Drawing.Size(435, 291)
        Me.KryptonGroup1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.KryptonGroup1.StateNormal.Border.Rounding = 3
        Me.KryptonGroup1.TabIndex = 1
        '
        'FilterFlowBox
        '
        Me.FilterFlowBox.BackColor = System.Drawing.Color.Transparent
        Me.FilterFlowBox.Controls.Add(Me.GroupByPanel)
        Me.FilterFlowBox.Controls.Add(Me.SortByPanel)
        Me.FilterFlowBox.Controls.Add(Me.PlayerPanel)
        Me.FilterFlowBox.Controls.Add(Me.GamePanel)
        Me.FilterFlowBox.Controls.Add(Me.OpponentPanel)
        Me.FilterFlowBox.Controls.Add(Me.SeasonPanel)
        Me.FilterFlowBox.Controls.Add(Me.LocationPanel)
        Me.FilterFlowBox.Controls.Add(Me.DatePanel)
        Me.FilterFlowBox.Controls.Add(Me.RefreshPanel)
        Me.FilterFlowBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterFlowBox.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FilterFlowBox.Location = New System.Drawing.Point(0, 0)
        Me.FilterFlowBox.Name = "FilterFlowBox"
        Me.FilterFlowBox.Size = New System.Drawing.Size(431, 287)
        Me.FilterFlowBox.TabIndex = 0
        '
        'GroupByPanel
        '
        Me.GroupByPanel.Controls.Add(Me.KryptonLabel1)
        Me.GroupByPanel.Controls.Add(Me.cmbGroupBy)
        Me.GroupByPanel.Location = New System.Drawing.Point(3, 2)
        Me.GroupByPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupByPanel.Name = "GroupByPanel"
        Me.GroupByPanel.Size = New System.Drawing.Size(253, 21)
        Me.GroupByPanel.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(60, 17)
        Me.KryptonLabel1.TabIndex = 2
        Me.KryptonLabel1.Text = "Group By:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Group By:"
        '
        'cmbGroupBy
        '
        Me.cmbGroupBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGroupBy.FormattingEnabled = True
        Me.cmbGroupBy.Location = New System.Drawing.Point(69, 0)
        Me.cmbGroupBy.Name = "cmbGroupBy"
        Me.cmbGroupBy.Size = New System.Drawing.Size(180, 21)
        Me.cmbGroupBy.TabIndex = 0
        '
        'SortByPanel
        '
        Me.SortByPanel.Controls.Add(Me.cmbSortDirection)
        Me.SortByPanel.Controls.Add(Me.KryptonLabel9)
        Me.SortByPanel.Controls.Add(Me.cmbSortBy)
        Me.SortByPanel.Controls.Add(Me.KryptonLabel8)
        Me.SortByPanel.Location = New System.Drawing.Point(3, 27)
        Me.SortByPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SortByPanel.Name = "SortByPanel"
        Me.SortByPanel.Size = New System.Drawing.Size(253, 46)
        Me.SortByPanel.TabIndex = 8
        '
        'cmbSortDirection
        '
        Me.cmbSortDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSortDirection.FormattingEnabled = True
        Me.cmbSortDirection.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.cmbSortDirection.Location = New System.Drawing.Point(69, 22)
        Me.cmbSortDirection.Name = "cmbSortDirection"
        Me.cmbSortDirection.Size = New System.Drawing.Size(180, 21)
        Me.cmbSortDirection.TabIndex = 8
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(3, 23)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(59, 17)
        Me.KryptonLabel9.TabIndex = 7
        Me.KryptonLabel9.Text = "Direction:"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "Direction:"
        '
        'cmbSortBy
        '
        Me.cmbSortBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSortBy.FormattingEnabled = True
        Me.cmbSortBy.Location = New System.Drawing.Point(69, 0)
        Me.cmbSortBy.Name = "cmbSortBy"
        Me.cmbSortBy.Size = New System.Drawing.Size(180, 21)
        Me.cmbSortBy.TabIndex = 1
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(3, 2)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel8.TabIndex = 6
        Me.KryptonLabel8.Text = "Sort By:"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "Sort By:"
        '
        'PlayerPanel
        '
        Me.PlayerPanel.Controls.Add(Me.cmbPlayers)
        Me.PlayerPanel.Controls.Add(Me.KryptonLabel2)
        Me.PlayerPanel.Location = New System.Drawing.Point(3, 77)
        Me.PlayerPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PlayerPanel.Name = "PlayerPanel"
        Me.PlayerPanel.Size = New System.Drawing.Size(253, 21)
        Me.PlayerPanel.TabIndex = 1
        '
        'cmbPlayers
        '
        Me.cmbPlayers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlayers.FormattingEnabled = True
        Me.cmbPlayers.Location = New System.Drawing.Point(69, 0)
        Me.cmbPlayers.Name = "cmbPlayers"
        Me.cmbPlayers.Size = New System.Drawing.Size(180, 21)
        Me.cmbPlayers.TabIndex = 0
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 0)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(45, 17)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Text = "Player:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Player:"
        '
        'GamePanel
        '
        Me.GamePanel.Controls.Add(Me.cmbGames)
        Me.GamePanel.Controls.Add(Me.KryptonLabel3)
        Me.GamePanel.Location = New System.Drawing.Point(3, 102)
        Me.GamePanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GamePanel.Name = "GamePanel"
        Me.GamePanel.Size = New System.Drawing.Size(253, 21)
        Me.GamePanel.TabIndex = 2
        '
        'cmbGames
        '
        Me.cmbGames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGames.FormattingEnabled = True
        Me.cmbGames.Location = New System.Drawing.Point(69, 0)
        Me.cmbGames.Name = "cmbGames"
        Me.cmbGames.Size = New System.Drawing.Size(180, 21)
        Me.cmbGames.TabIndex = 0
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 0)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Text = "Game:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Game:"
        '
        'OpponentPanel
        '
        Me.OpponentPanel.Controls.Add(Me.cmbOpponents)
        Me.OpponentPanel.Controls.Add(Me.KryptonLabel4)
        Me.OpponentPanel.Location = New System.Drawing.Point(3, 127)
        Me.OpponentPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.OpponentPanel.Name = "OpponentPanel"
        Me.OpponentPanel.Size = New System.Drawing.Size(253, 21)
        Me.OpponentPanel.TabIndex = 3
        '
        'cmbOpponents
        '
        Me.cmbOpponents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpponents.FormattingEnabled = True
        Me.cmbOpponents.Location = New System.Drawing.Point(69, 0)
        Me.cmbOpponents.Name = "cmbOpponents"
        Me.cmbOpponents.Size = New System.Drawing.Size(180, 21)
        Me.cmbOpponents.TabIndex = 1
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 0)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(63, 17)
        Me.KryptonLabel4.TabIndex = 5
        Me.KryptonLabel4.Text = "Opponent:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "Opponent:"
        '
        'SeasonPanel
        '
        Me.SeasonPanel.Controls.Add(Me.KryptonLabel7)
        Me.SeasonPanel.Controls.Add(Me.cmbSeasons)
        Me.SeasonPanel.Location = New System.Drawing.Point(3, 152)
        Me.SeasonPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SeasonPanel.Name = "SeasonPanel"
        Me.SeasonPanel.Size = New System.Drawing.Size(253, 21)
        Me.SeasonPanel.TabIndex = 4
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 2)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(50, 17)
        Me.KryptonLabel7.TabIndex = 8
        Me.KryptonLabel7.Text = "Season:"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Season:"
        '
        'cmbSeasons
        '
        Me.cmbSeasons.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeasons.FormattingEnabled = True
        Me.cmbSeasons.Location = New System.Drawing.Point(69, 0)
        Me.cmbSeasons.Name = "cmbSeasons"
        Me.cmbSeasons.Size = New System.Drawing.Size(180, 21)
        Me.cmbSeasons.TabIndex = 1
        '
        'LocationPanel
        '
        Me.LocationPanel.Controls.Add(Me.cmbLocations)
        Me.LocationPanel.Controls.Add(Me.KryptonLabel5)
        Me.LocationPanel.Location = New System.Drawing.Point(3, 177)
        Me.LocationPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LocationPanel.Name = "LocationPanel"
        Me.LocationPanel.Size = New System.Drawing.Size(253, 21)
        Me.LocationPanel.TabIndex = 5
        '
        'cmbLocations
        '
        Me.cmbLocations.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLocations.FormattingEnabled = True
        Me.cmbLocations.Location = New System.Drawing.Point(69, 0)
        Me.cmbLocations.Name = "cmbLocations"
        Me.cmbLocations.Size = New System.Drawing.Size(180, 21)
        Me.cmbLocations.TabIndex = 1
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 2)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel5.TabIndex = 6
        Me.KryptonLabel5.Text = "Location:"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "Location:"
        '
        'DatePanel
        '
        Me.DatePanel.Controls.Add(Me.KryptonLabel6)
        Me.DatePanel.Controls.Add(Me.DateTimePicker2)
        Me.DatePanel.Controls.Add(Me.DateTimePicker1)
        Me.DatePanel.Location = New System.Drawing.Point(3, 202)
        Me.DatePanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DatePanel.Name = "DatePanel"
        Me.DatePanel.Size = New System.Drawing.Size(253, 49)
        Me.DatePanel.TabIndex = 6
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(38, 17)
        Me.KryptonLabel6.TabIndex = 7
        Me.KryptonLabel6.Text = "Date:"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "Date:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(69, 29)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(180, 20)
        Me.DateTimePicker2.TabIndex = 2
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(69, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'RefreshPanel
        '
        Me.RefreshPanel.Controls.Add(Me.btnRefresh)
        Me.RefreshPanel.Location = New System.Drawing.Point(3, 255)
        Me.RefreshPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RefreshPanel.Name = "RefreshPanel"
        Me.RefreshPanel.Size = New System.Drawing.Size(253, 25)
        Me.RefreshPanel.TabIndex = 7
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(80, 0)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(90, 24)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.Values.ExtraText = ""
        Me.btnRefresh.Values.Image = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnRefresh.Values.Text = "Refresh"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.KryptonPanel1.Size = New System.Drawing.Size(441, 297)
        Me.KryptonPanel1.TabIndex = 2
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(441, 297)
        Me.KryptonPanel2.TabIndex = 3
        '
        'Filter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "Filter"
        Me.Size = New System.Drawing.Size(441, 297)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.FilterFlowBox.ResumeLayout(False)
        Me.GroupByPanel.ResumeLayout(False)
        Me.GroupByPanel.PerformLayout()
        Me.SortByPanel.ResumeLayout(False)
        Me.SortByPanel.PerformLayout()
        Me.PlayerPanel.ResumeLayout(False)
        Me.PlayerPanel.PerformLayout()
        Me.GamePanel.ResumeLayout(False)
        Me.GamePanel.PerformLayout()
        Me.OpponentPanel.ResumeLayout(False)
        Me.OpponentPanel.PerformLayout()
        Me.SeasonPanel.ResumeLayout(False)
        Me.SeasonPanel.PerformLayout()
        Me.LocationPanel.ResumeLayout(False)
        Me.LocationPanel.PerformLayout()
        Me.DatePanel.ResumeLayout(False)
        Me.DatePanel.PerformLayout()
        Me.RefreshPanel.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents FilterFlowBox As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupByPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbGroupBy As System.Windows.Forms.ComboBox
    Friend WithEvents PlayerPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbPlayers As System.Windows.Forms.ComboBox
    Friend WithEvents GamePanel As System.Windows.Forms.Panel
    Friend WithEvents cmbGames As System.Windows.Forms.ComboBox
    Friend WithEvents OpponentPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbOpponents As System.Windows.Forms.ComboBox
    Friend WithEvents SeasonPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbSeasons As System.Windows.Forms.ComboBox
    Friend WithEvents LocationPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbLocations As System.Windows.Forms.ComboBox
    Friend WithEvents DatePanel As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents RefreshPanel As System.Windows.Forms.Panel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents SortByPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbSortBy As System.Windows.Forms.ComboBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cmbSortDirection As System.Windows.Forms.ComboBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
