Imports GroupBy = FootballStatManager.StatViewFilter.StatViewFilterGroupBy

''' <summary>
''' The stats grids' rows: the filter's choices, the groupings, ShowNulls, the derived figures and
''' the sort with its totals row.
''' </summary>
Public Class StatViewCollectionTests
    ''' <summary>
    ''' The computed figures, each of which must be 0 for a player with no stats.
    ''' </summary>
    Private Shared ReadOnly Derived As String() = {"DefTkl", "PassPct", "PassYPA", "PassYPG", "PassRating", "PassEff", "RushYPA",
        "RushYPG", "RecYPC", "RecYPG", "STKRAvg", "STPRAvg", "STPuntAvg", "STKOAvg", "STFGPct", "Yds", "Pts"}

    ''' <summary>
    ''' Players 1 Ann Lee, 2 Bob Kay, 3 Cy Moe (no stats); opponents 1 Bears, 2 Cats, 3 Dogs; fields
    ''' 1 North, 2 South, 3 West; seasons 1 Fall 2025, 2 Spring 2026, 3 Summer 2026 (no games).
    ''' Games: 1 on 9/6/2025 vs. Bears at North (Fall); 2 on 3/14/2026 @ Cats at South (Spring);
    ''' 3 at 7 PM on 3/21/2026 vs. Cats with no field (Spring); 4 on 10/4/2025 @ Dogs at West (Fall,
    ''' no stats). Ann passes in games 1 and 2; Bob plays game 1 and has a catch in game 3 without
    ''' playing-flags, so it is not a game played.
    ''' </summary>
    Private Function Team() As VistaDBConnection
        ' Records get ids in the order they are saved, which the summary's numbers and the later
        ' filters rely on.
        Dim conn As VistaDBConnection = NewTeamFile()
        For Each name As String In {"Ann Lee", "Bob Kay", "Cy Moe"}
            Dim p As New Player(conn)
            p.NewPlayer()
            ' Each name is split at the space into first and last name.
            p.FirstName = name.Split(" "c)(0)
            p.LastName = name.Split(" "c)(1)
            p.Update()
        Next
        For Each name As String In {"Bears", "Cats", "Dogs"}
            Dim o As New Opponent(conn)
            o.NewOpponent()
            o.TeamName = name
            o.Update()
        Next
        For Each name As String In {"North", "South", "West"}
            Dim f As New Field(conn)
            f.NewField()
            f.Name = name
            f.Update()
        Next
        For Each season As String In {"Fall 2025", "Spring 2026", "Summer 2026"}
            Dim t As New GameType(conn)
            t.NewGameType()
            t.Type = season.Split(" "c)(0)
            ' The season text is split into its type and its year.
            t.Year = CInt(season.Split(" "c)(1))
            t.Update()
        Next
        ' The arguments are date, home game, opponent id, field id and season id; field id 0
        ' leaves game 3 without a field.
        AddGame(conn, #9/6/2025#, True, 1, 1, 1)
        AddGame(conn, #3/14/2026#, False, 2, 2, 2)
        AddGame(conn, #3/21/2026 7:00:00 PM#, True, 2, 0, 2)
        AddGame(conn, #10/4/2025#, False, 3, 3, 1)
        AddStat(conn, 1, 1, Sub(s)
            ' Ann in game 1: 6 of 10 for 100 yards with 1 TD and 1 INT, and 30 rushing yards on 5
            ' carries with a rushing TD and a PAT.
            s.OffPlayed = True : s.DefSack = 0.5
            s.PassAtt = 10 : s.PassComp = 6 : s.PassYds = 100 : s.PassTD = 1 : s.PassINT = 1 : s.PassLong = 40
            s.RushAtt = 5 : s.RushYds = 30 : s.RushTD = 1 : s.RushPAT = 1 : s.RushLong = 12
        End Sub)
        AddStat(conn, 2, 1, Sub(s)
            s.OffPlayed = True : s.DefSack = 1
            s.PassAtt = 20 : s.PassComp = 14 : s.PassYds = 200 : s.PassTD = 3 : s.PassLong = 35
            s.RushAtt = 5 : s.RushYds = 20 : s.RushLong = 15
        End Sub)
        ' Bob in game 1 has defense, receiving and special teams figures, all under one played
        ' box.
        AddStat(conn, 1, 2, Sub(s)
            s.DefPlayed = True : s.DefSolo = 4 : s.DefAst = 3 : s.DefIntTD = 1 : s.DefFRTD = 1
            s.RecRec = 4 : s.RecYds = 60 : s.RecTD = 1 : s.RecPAT = 1 : s.RecLong = 30
            s.STKR = 2 : s.STKRYds = 50 : s.STPR = 1 : s.STPRYds = 10 : s.STPunts = 2 : s.STPuntYds = 70
            s.STKO = 3 : s.STKOYds = 150 : s.STFGA = 2 : s.STFGM = 1 : s.STPAT = 1
        End Sub)
        ' No played box is checked here, so this catch counts in the sums but not as a game
        ' played.
        AddStat(conn, 3, 2, Sub(s)
            s.RecRec = 1 : s.RecYds = 5 : s.RecLong = 5
        End Sub)
        Return conn
    End Function

    Private Sub AddGame(ByVal conn As VistaDBConnection, ByVal day As Date, ByVal home As Boolean, ByVal opponentID As Integer,
                        ByVal fieldID As Integer, ByVal seasonID As Integer)
        Dim g As New Game(conn)
        g.NewGame()
        g.GameDate = day
        g.HomeTeam = home
        g.OpponentID = opponentID
        g.FieldID = fieldID
        g.GameTypeID = seasonID
        g.Update()
    End Sub

    Private Sub AddStat(ByVal conn As VistaDBConnection, ByVal gameID As Integer, ByVal playerID As Integer, ByVal fill As Action(Of Stat))
        Dim s As New Stat(gameID, playerID, conn)
        fill(s)
        s.Update()
    End Sub

    ''' <summary>
    ''' The rows for the grouping, without nulls, by display field ascending (players by last
    ''' name), after setup changes the filter.
    ''' </summary>
    Private Function Rows(ByVal conn As VistaDBConnection, ByVal groupBy As GroupBy, Optional ByVal setup As Action(Of StatViewFilter) = Nothing,
                          Optional ByVal total As Boolean = False) As StatViewCollection
        ' Lines with no stats are left out and the sort is ascending unless setup changes it; the
        ' totals row is added only when total is True.
        Dim filter As New StatViewFilter With {.GroupBy = groupBy, .ShowNulls = False, .SortAscending = True}
        If setup IsNot Nothing Then setup(filter)
        Dim stats As New StatViewCollection(conn) With {.ShowTotalRow = total}
        stats.GetStats(filter)
        Return stats
    End Function

    Private Function Labels(ByVal stats As StatViewCollection) As String()
        ' The display strings of the lines, in their order.
        Return stats.Select(Function(v) v.DisplayString).ToArray()
    End Function

    Private Function Dates(ByVal stats As StatViewCollection) As Date()
        ' The game dates of the lines, in their order; used with the games grouping.
        Return stats.Select(Function(v) v.GameDate).ToArray()
    End Function

    <Fact>
    Public Sub EachChoiceNarrowsTheGamesAndMinusOneDoesNot()
        Dim conn As VistaDBConnection = Team()
        ' PlayerID -1 narrows nothing, so all three games with stats are listed; game 4 has no
        ' stats and nulls are hidden.
        Assert.Equal({#9/6/2025#, #3/14/2026#, #3/21/2026 7:00:00 PM#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.PlayerID = -1)))
        ' Ann played games 1 and 2 only.
        Assert.Equal({#9/6/2025#, #3/14/2026#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.PlayerID = 1)))
        Assert.Equal({#3/14/2026#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.GameID = 2)))
        ' Opponent 2 is Cats, played in games 2 and 3.
        Assert.Equal({#3/14/2026#, #3/21/2026 7:00:00 PM#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.OpponentID = 2)))
        ' Season 1 holds games 1 and 4, but game 4 has no stats and is hidden.
        Assert.Equal({#9/6/2025#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.SeasonID = 1)))
        Assert.Equal({#3/14/2026#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.LocationID = 2)))
        ' Ann's yards are 300 passing plus 50 rushing, 350.
        Assert.Equal(350, Rows(conn, GroupBy.None, Sub(f) f.PlayerID = 1)(0).Yds)
    End Sub

    <Fact>
    Public Sub TheDateRangeTakesWholeDaysAndNeedsBothEnds()
        Dim conn As VistaDBConnection = Team()
        ' Lists the game dates between the two given days.
        Dim between = Function(first As Date, last As Date) Dates(Rows(conn, GroupBy.ByGame, Sub(f)
            f.BeginDate = first
            f.EndDate = last
        End Sub))
        ' The range runs from 6 PM on 3/14 to 9 AM on 3/21, yet both the 3/14 game and the 7 PM
        ' game on 3/21 are listed, so whole days are taken.
        Assert.Equal({#3/14/2026#, #3/21/2026 7:00:00 PM#}, between(#3/14/2026 6:00:00 PM#, #3/21/2026 9:00:00 AM#))
        ' No game falls from 3/15 to 3/20.
        Assert.Empty(between(#3/15/2026#, #3/20/2026#))
        ' With the end left at Date.MinValue no date range is applied, and all three games are
        ' listed.
        Assert.Equal(3, between(#3/15/2026#, Date.MinValue).Length)
    End Sub

    <Fact>
    Public Sub EachGroupingLabelsItsRowsAndSumsThem()
        Dim conn As VistaDBConnection = Team()
        ' Each line is its label, then its passing and receiving yards.
        Dim expected As New Dictionary(Of GroupBy, String()) From {
            {GroupBy.ByPlayer, {"Bob Kay 0 65", "Ann Lee 300 0"}},
            {GroupBy.ByGame, {#9/6/2025#.ToShortDateString & " vs. Bears 100 60", #3/14/2026#.ToShortDateString & " @ Cats 200 0",
                              #3/21/2026#.ToShortDateString & " vs. Cats 0 5"}},
            {GroupBy.BySeason, {"Fall 2025 100 60", "Spring 2026 200 5"}},
            {GroupBy.ByOpponent, {"Bears 100 60", "Cats 200 5"}},
            {GroupBy.ByLocation, {" 0 5", "North 100 60", "South 200 0"}},
            {GroupBy.None, {"All 300 65"}},
            {GroupBy.DefaultVal, {"All 300 65"}}}
        For Each e As KeyValuePair(Of GroupBy, String()) In expected
            Assert.Equal(e.Value, Rows(conn, e.Key).Select(Function(v) v.DisplayString & " " & v.PassYds & " " & v.RecYds).ToArray())
        Next

        Dim ann As StatView = Rows(conn, GroupBy.ByPlayer)(1)
        Assert.Equal({"Ann", "Lee"}, {ann.FirstName, ann.LastName})
        ' Ann played 2 games; her longest pass is the larger of 40 and 35 and her longest run the
        ' larger of 12 and 15, so the long figures take the largest value and are not added.
        Assert.Equal({2UI, 40UI, 15UI}, {ann.G, CUInt(ann.PassLong), CUInt(ann.RushLong)})
        ' Sacks keep their halves: 0.5 plus 1 is 1.5.
        Assert.Equal(1.5F, ann.DefSack)
        Dim bob As StatView = Rows(conn, GroupBy.ByPlayer)(0)
        ' Bob counts 1 game, since his catch in game 3 is not a game played; his longest catch is
        ' 30, the larger of 30 and 5.
        Assert.Equal({1UI, 30UI}, {bob.G, CUInt(bob.RecLong)})
        Dim game As StatView = Rows(conn, GroupBy.ByGame)(1)
        ' An away game's label is its date, then @ and the opponent; a home game uses vs.
        Assert.Equal({#3/14/2026#.ToShortDateString & " @ Cats", "Cats"}, {game.Game, game.Opponent})
        Assert.Equal(#3/14/2026#, game.GameDate)
        Assert.Equal("Spring 2026", Rows(conn, GroupBy.BySeason)(1).Season)
        Assert.Equal("Bears", Rows(conn, GroupBy.ByOpponent)(0).Opponent)
        Assert.Equal("North", Rows(conn, GroupBy.ByLocation)(1).Location)
    End Sub

    Private Function Count(ByVal conn As VistaDBConnection, ByVal groupBy As GroupBy, ByVal nulls As Boolean,
                           Optional ByVal choice As Action(Of StatViewFilter) = Nothing) As Integer
        Return Rows(conn, groupBy, Sub(f)
            f.ShowNulls = nulls
            If choice IsNot Nothing Then choice(f)
        End Sub).Count
    End Function

    ''' <summary>
    ''' Row counts with ShowNulls, without, and with ShowNulls after the choice.
    ''' </summary>
    Private Function Counts(ByVal conn As VistaDBConnection, ByVal groupBy As GroupBy, ByVal choice As Action(Of StatViewFilter)) As Integer()
        ' Counts with nulls, without nulls, and with nulls after the choice is applied.
        Return {Count(conn, groupBy, True), Count(conn, groupBy, False), Count(conn, groupBy, True, choice)}
    End Function

    <Fact>
    Public Sub ShowNullsListsWhatTheChoicesAllowWithZeros()
        Dim conn As VistaDBConnection = Team()
        ' Cy has no stats: he is listed only with ShowNulls, and choosing him with ShowNulls
        ' leaves his one line of zeros.
        Assert.Equal({3, 2, 1}, Counts(conn, GroupBy.ByPlayer, Sub(f) f.PlayerID = 3))
        ' Game 4 has no stats, so 4 games are listed with nulls and 3 without; season 1 on
        ' 10/4/2025 leaves only game 4.
        Assert.Equal({4, 3, 1}, Counts(conn, GroupBy.ByGame, Sub(f)
            f.SeasonID = 1
            f.BeginDate = #10/4/2025#
            f.EndDate = #10/4/2025#
        End Sub))
        ' Summer 2026 has no games, so it shows only with nulls.
        Assert.Equal({3, 2, 1}, Counts(conn, GroupBy.BySeason, Sub(f) f.SeasonID = 3))
        Assert.Equal({3, 2, 1}, Counts(conn, GroupBy.ByOpponent, Sub(f) f.OpponentID = 3))
        ' Locations: the three fields and the game without one.
        Assert.Equal({4, 3, 1}, Counts(conn, GroupBy.ByLocation, Sub(f) f.LocationID = 3))
        ' With no grouping, choosing Cy gives one line of zeros with nulls and no line without.
        Assert.Equal({1, 0}, {Count(conn, GroupBy.None, True, Sub(f) f.PlayerID = 3), Count(conn, GroupBy.None, False, Sub(f) f.PlayerID = 3)})

        ' Dogs, with no stats, is third by name and shows zeros.
        Dim dogs As StatView = Rows(conn, GroupBy.ByOpponent, Sub(f) f.ShowNulls = True)(2)
        Assert.Equal({"Dogs", "0", "0"}, {dogs.DisplayString, CStr(dogs.G), CStr(dogs.PassYds)})
    End Sub

    <Fact>
    Public Sub DerivedFiguresFollowTheSumsAndAZeroDivisorGivesZero()
        Dim conn As VistaDBConnection = Team()
        Dim players As StatViewCollection = Rows(conn, GroupBy.ByPlayer, Sub(f) f.ShowNulls = True)
        Dim bob As StatView = players(0)
        Dim ann As StatView = players(1)
        ' Ann: 20 of 30 for 300 yards, 4 TD, 1 INT in 2 games; the TD part of the rating is held to 2.375.
        Assert.Equal(100 * 20 / 30, ann.PassPct, 3)
        ' 300 yards over 30 attempts is 10 yards an attempt.
        Assert.Equal(10, ann.PassYPA, 3)
        ' 300 yards over 2 games played is 150 a game.
        Assert.Equal(150, ann.PassYPG, 3)
        ' The interception term subtracts 25 times 1 interception over 30 attempts from 2.375.
        Assert.Equal(((20 / 30 - 0.3) * 5 + (10 - 3) * 0.25 + 2.375 + (2.375 - 25 / 30)) / 6 * 100, ann.PassRating, 3)
        ' Efficiency takes 8.4 per yard, 330 per TD, 100 per completion and minus 200 per
        ' interception, over 30 attempts.
        Assert.Equal((8.4 * 300 + 330 * 4 + 100 * 20 - 200 * 1) / 30, ann.PassEff, 3)
        ' 50 rushing yards over 10 carries is 5; over 2 games it is 25.
        Assert.Equal({5.0F, 25.0F}, {ann.RushYPA, ann.RushYPG})
        ' Ann's 8 points are 6 for her rushing TD and 2 for her rushing PAT; her 4 passing TDs add
        ' no points.
        Assert.Equal({350, 6 * 1 + 2 * 1}, {ann.Yds, ann.Pts})
        ' Bob: 5 catches for 65 yards in 1 game played.
        Assert.Equal({7, 65, 65, 6 * 3 + 2 * 1 + 1 + 3 * 1}, {bob.DefTkl, bob.RecYPG, bob.Yds, bob.Pts})
        ' 65 over 5 catches is 13; 50 over 2 kick returns is 25; 10 over 1 punt return; 70 over 2
        ' punts is 35; 150 over 3 kickoffs is 50; 1 of 2 field goals is 50 percent.
        Assert.Equal({13.0F, 25.0F, 10.0F, 35.0F, 50.0F, 50.0F}, {bob.RecYPC, bob.STKRAvg, bob.STPRAvg, bob.STPuntAvg, bob.STKOAvg, bob.STFGPct})

        Dim cy As StatView = players(2)
        Assert.Equal("Cy Moe", cy.DisplayString)
        For Each name As String In Derived
            ' With every divisor zero, each computed figure comes out 0.
            Assert.Equal(0.0, CDbl(CallByName(cy, name, CallType.Get)))
        Next
    End Sub

    <Fact>
    Public Sub SortsByAStatBothWaysWithTheTotalsRowLast()
        Dim conn As VistaDBConnection = Team()
        ' By name Bob Kay comes first; by receiving yards, Ann Lee (0) before Bob Kay (65).
        Dim up As StatViewCollection = Rows(conn, GroupBy.ByPlayer, Sub(f) f.SortString = "RecYds", True)
        Assert.Equal({"Ann Lee", "Bob Kay", "Total"}, Labels(up))
        ' Descending puts Bob's 65 receiving yards ahead of Ann's 0, and the totals row stays
        ' last.
        Assert.Equal({"Bob Kay", "Ann Lee", "Total"}, Labels(Rows(conn, GroupBy.ByPlayer, Sub(f)
            f.SortString = "RecYds"
            f.SortAscending = False
        End Sub, True)))
        ' Sorting by Game descending lists the newest game first.
        Assert.Equal({#3/21/2026 7:00:00 PM#, #3/14/2026#, #9/6/2025#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f)
            f.SortString = "Game"
            f.SortAscending = False
        End Sub)))
        Dim total As StatView = up(2)
        ' Games 1 and 2 were played, game 1 by both.
        Assert.Equal({2UI, 300UI, 40UI, 30UI}, {total.G, CUInt(total.PassYds), CUInt(total.PassLong), CUInt(total.RecLong)})
        ' The totals' 300 passing yards over 2 games give 150 a game.
        Assert.Equal({1.5F, 150.0F}, {total.DefSack, total.PassYPG})
        ' The totals add Ann's 350 yards to Bob's 65 for 415, and Ann's 8 points to Bob's 24 for
        ' 32.
        Assert.Equal({415, 8 + 24}, {total.Yds, total.Pts})
    End Sub

    <Fact>
    Public Sub WithNoSortChosenTheLinesGoAscendingByTheGrouping()
        Dim conn As VistaDBConnection = Team()
        ' A new filter: SortAscending False, SortString empty.
        Assert.Equal({"Bob Kay", "Ann Lee"}, Labels(Rows(conn, GroupBy.ByPlayer, Sub(f) f.SortAscending = False)))
        Assert.Equal({#9/6/2025#, #3/14/2026#, #3/21/2026 7:00:00 PM#}, Dates(Rows(conn, GroupBy.ByGame, Sub(f) f.SortAscending = False)))
    End Sub

    <Fact>
    Public Sub GCountsEachGamePlayedOnceInALine()
        Dim conn As VistaDBConnection = Team()
        ' Ann and Bob both played game 1; Bob's catch in game 3 is not a game played.
        Assert.Equal(1UI, Rows(conn, GroupBy.ByGame)(0).G)
        ' Fall counts game 1, and Spring counts game 2 only, since game 3 was not played.
        Assert.Equal({1UI, 1UI}, Rows(conn, GroupBy.BySeason).Select(Function(v) v.G).ToArray())
        Dim all As StatView = Rows(conn, GroupBy.None)(0)
        ' With no grouping the line counts 2 games, and 300 passing yards over 2 games give 150.
        Assert.Equal({2.0F, 150.0F}, {CSng(all.G), all.PassYPG})
    End Sub

    <Fact>
    Public Sub RecYPGKeepsItsFraction()
        ' 65 receiving yards in 2 games.
        Assert.Equal(32.5F, Rows(Team(), GroupBy.None)(0).RecYPG)
    End Sub
End Class
