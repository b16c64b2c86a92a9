''' <summary>
''' Stats > Quick Stats and Stats > Team Stats over two players' figures in two games.
''' </summary>
Public Class StatsWindowTests
    ''' <summary>
    ''' Set by MakeTeam; each test hosts its window in the MDI form through this manager.
    ''' </summary>
    Private mManager As ChildFormManager

    ''' <summary>
    ''' Builds a team file with two players and two games, giving each player one Stat per game,
    ''' then shows an MDI container and sets up mManager so the forms under test open as children of
    ''' it.
    ''' </summary>
    Private Sub MakeTeam()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim players As New List(Of Integer)
        For Each name As String In {"Able", "Baker"}
            Dim p As New Player(conn)
            p.NewPlayer()
            p.FirstName = "Pat"
            p.LastName = name
            p.Update()
            players.Add(p.ID)
        Next
        For Each day As Date In {#9/12/2026#, #9/19/2026#}
            Dim g As New Game(conn)
            g.NewGame()
            g.GameDate = day
            g.Update()
            For Each id As Integer In players
                Dim s As New Stat(g.ID, id, conn)
                s.OffPlayed = True
                ' The first player gets 100 yards per game and the second 30, so the totals are
                ' 200 and 60, and 260 for the team.
                s.PassYds = If(id = players(0), 100, 30)
                s.Update()
            Next
        Next
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        mManager = New ChildFormManager()
        mManager.Setup(main, Nothing)
    End Sub

    <Fact>
    Public Sub QuickStatsTotalOnePlayerOverTwoGames()
        MakeTeam()
        Dim window As New frmQuickStats()
        mManager.AddChildForm(window)
        ' With no player chosen, the label shows the team total: (100 + 30) × 2 = 260.
        Assert.Equal("260", window.lblPassYds.Text)
        window.Filter1.cmbPlayers.SelectedIndex = 1
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the handler
        ' is invoked directly, as a user's pick would.
        Raise(window.Filter1.cmbPlayers, "OnSelectionChangeCommitted")
        window.Filter1.btnRefresh.PerformClick()
        ' 200 is the first player's 100 in each of the two games.
        Assert.Equal("200", window.lblPassYds.Text)
        ' Both games count because OffPlayed was set on every Stat.
        Assert.Equal("2", window.lblOffG.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub TeamStatsListPlayersWithTheTotalLast()
        MakeTeam()
        Dim window As New frmTeamStats()
        mManager.AddChildForm(window)
        Dim rows As DataGridViewRowCollection = window.OffenseGridView.Rows
        ' Two player rows plus the Total row at index 2.
        Assert.Equal(3, rows.Count)
        Assert.Equal("Total", rows(2).Cells(0).Value)
        ' The cell holds a number, not text, so an Integer is compared.
        Assert.Equal(260, rows(2).Cells("PassYds").Value)
        Assert.Equal("Player", window.OffenseNameCol.HeaderText)
        Raise(window.btnDefense, "OnClick")
        Assert.True(window.pnlDefenseGridPanel.Visible)
        Assert.False(window.pnlOffenseGridPanel.Visible)
        window.Close()
    End Sub
End Class
