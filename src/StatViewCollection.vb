Imports System.ComponentModel
Imports VistaDB.Provider

''' <summary>
''' The rows of a stats grid: one StatView per group of the filter's GroupBy, its counts summed over
''' the Stats rows of the games that pass the filter, and with ShowTotalRow a totals row kept last.
''' </summary>
Public Class StatViewCollection
    Inherits List(Of StatView)

    ''' <summary>
    ''' The StatView figures read from the Stats column of the same name with "st_" before it. Those
    ''' in Longs keep the maximum, the others are summed. G is set apart: the games played, each once.
    ''' </summary>
    Private Shared ReadOnly Figures As String() = ("Pen PenYds " &
        "PassAtt PassComp PassYds PassTD PassINT PassSck PassYL PassLong PassFD PassPAT " &
        "RushYds RushAtt RushTD RushLong RushFD RushPAT RushFum RushLost " &
        "RecRec RecYds RecLong RecYAC RecTD RecDrops RecAtt RecFD RecPAT " &
        "DefSolo DefAst DefSack DefTFL DefInt DefIntYds DefIntTD DefFF DefFR DefFRY DefFRTD DefPen DefPenYds " &
        "STKR STKRYds STKRLong STPR STPRYds STPRFC STPRLong STPunts STPuntLong STPuntYds STPuntI20 " &
        "STPen STPenYds STFGB STBK STFGA STFGM STFGLong STPATAtt STPAT STKO STKOYds").Split(" "c)
    Private Shared ReadOnly Longs As String() = {"PassLong", "RushLong", "RecLong", "STKRLong", "STPRLong", "STPuntLong", "STFGLong"}

    Private Const StatsSql As String = "SELECT Stats.*, ga_id, ga_Date, ga_HomeTeam, pl_id, pl_FirstName, pl_LastName, " &
        "op_id, op_TeamName, fl_id, fl_Name, gt_id, gt_Type, gt_Year FROM Stats INNER JOIN Games ON ga_id = st_Game_id " &
        "LEFT JOIN Players ON pl_id = st_Player_id LEFT JOIN Opponents ON op_id = ga_Opponent_id " &
        "LEFT JOIN Fields ON fl_id = ga_Field_id LEFT JOIN GameTypes ON gt_id = ga_GameType_id"

    Private ReadOnly mConnection As VistaDBConnection

    Public Sub New(ByVal conn As VistaDBConnection)
        mConnection = conn
    End Sub

    Public Property ShowTotalRow As Boolean

    Public ReadOnly Property StatItems(ByVal i As Integer) As StatView
        Get
            Return Me(i)
        End Get
    End Property

    ''' <summary>
    ''' Replaces the rows with those of the filter: with ShowNulls every group its choices allow,
    ''' otherwise only groups with stats; then the totals row if asked for; then sorts them.
    ''' </summary>
    Public Sub GetStats(ByVal filter As StatViewFilter)
        Clear()
        Dim groups As New Dictionary(Of String, StatView)
        Dim key As String = KeyColumn(filter.GroupBy)
        If filter.ShowNulls Then
            If key Is Nothing Then
                GroupOf(groups, Nothing, key, filter.GroupBy)
            Else
                For Each row As DataRow In Listed(filter).Rows
                    GroupOf(groups, row, key, filter.GroupBy)
                Next
            End If
        End If
        Dim choices As Dictionary(Of String, Integer) = GameChoices(filter)
        choices.Add("st_Player_id", filter.PlayerID)
        ' The different games (st_G = 1) of each line, and of all lines for the totals row.
        Dim played As New Dictionary(Of StatView, HashSet(Of Integer))
        Dim allPlayed As New HashSet(Of Integer)
        For Each row As DataRow In Query(StatsSql, choices, filter).Rows
            Dim view As StatView = GroupOf(groups, row, key, filter.GroupBy)
            AddFigures(view, Function(name) Number(row("st_" & name)))
            If Not played.ContainsKey(view) Then played.Add(view, New HashSet(Of Integer))
            If CheckDBNullInt(row("st_G")) = 1 Then
                played(view).Add(CInt(row("ga_id")))
                allPlayed.Add(CInt(row("ga_id")))
            End If
        Next
        AddRange(groups.Values)
        For Each view As StatView In Me
            If played.ContainsKey(view) Then view.G = played(view).Count
            Derive(view)
        Next
        If ShowTotalRow Then
            Dim total As New StatView With {.DisplayString = "Total", .SortOrder = 1, .G = allPlayed.Count}
            For Each view As StatView In groups.Values
                AddFigures(total, Function(name) CDbl(CallByName(view, name, CallType.Get)))
            Next
            Derive(total)
            Add(total)
        End If
        ' With no sort chosen the lines go ascending by the grouping; a chosen sort keeps its direction.
        Sort(New StatViewComparer(filter.SortString, If(filter.SortAscending OrElse filter.SortString = "",
            ListSortDirection.Ascending, ListSortDirection.Descending), filter.GroupBy))
    End Sub

    ''' <summary>
    ''' The column of the stats query, and of Listed's table, whose value names a row's group;
    ''' Nothing when all rows make one group.
    ''' </summary>
    Private Shared Function KeyColumn(ByVal groupBy As StatViewFilter.StatViewFilterGroupBy) As String
        Select Case groupBy
            Case StatViewFilter.StatViewFilterGroupBy.ByPlayer : Return "pl_id"
            Case StatViewFilter.StatViewFilterGroupBy.ByGame : Return "ga_id"
            Case StatViewFilter.StatViewFilterGroupBy.BySeason : Return "gt_id"
            Case StatViewFilter.StatViewFilterGroupBy.ByOpponent : Return "op_id"
            Case StatViewFilter.StatViewFilterGroupBy.ByLocation : Return "fl_id"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Every player, game, season, opponent or location of the grouping that the filter allows.
    ''' </summary>
    Private Function Listed(ByVal filter As StatViewFilter) As DataTable
        Select Case filter.GroupBy
            Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                Return Query("SELECT pl_id, pl_FirstName, pl_LastName FROM Players", Choice("pl_id", filter.PlayerID), Nothing)
            Case StatViewFilter.StatViewFilterGroupBy.ByGame
                Return Query("SELECT ga_id, ga_Date, ga_HomeTeam, op_TeamName FROM Games LEFT JOIN Opponents ON op_id = ga_Opponent_id",
                             GameChoices(filter), filter)
            Case StatViewFilter.StatViewFilterGroupBy.BySeason
                Return Query("SELECT gt_id, gt_Type, gt_Year FROM GameTypes", Choice("gt_id", filter.SeasonID), Nothing)
            Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                Return Query("SELECT op_id, op_TeamName FROM Opponents", Choice("op_id", filter.OpponentID), Nothing)
            Case Else ' ByLocation
                Return Query("SELECT fl_id, fl_Name FROM Fields", Choice("fl_id", filter.LocationID), Nothing)
        End Select
    End Function

    Private Shared Function Choice(ByVal column As String, ByVal id As Integer) As Dictionary(Of String, Integer)
        Return New Dictionary(Of String, Integer) From {{column, id}}
    End Function

    ''' <summary>
    ''' The filter's game-level ids by the Games column each is matched against.
    ''' </summary>
    Private Shared Function GameChoices(ByVal filter As StatViewFilter) As Dictionary(Of String, Integer)
        Return New Dictionary(Of String, Integer) From {{"ga_id", filter.GameID}, {"ga_Opponent_id", filter.OpponentID},
            {"ga_GameType_id", filter.SeasonID}, {"ga_Field_id", filter.LocationID}}
    End Function

    ''' <summary>
    ''' Reads sql narrowed to the rows whose column equals each chosen id (-1 is no choice) and, when
    ''' dates is given with both its dates set, to games on the days from BeginDate to EndDate.
    ''' </summary>
    Private Function Query(ByVal sql As String, ByVal choices As Dictionary(Of String, Integer), ByVal dates As StatViewFilter) As DataTable
        Dim where As New List(Of String)
        Dim values As New List(Of Object)
        For Each c As KeyValuePair(Of String, Integer) In choices
            If c.Value <> -1 Then
                where.Add(c.Key & " = @p" & values.Count)
                values.Add(c.Value)
            End If
        Next
        If dates IsNot Nothing AndAlso dates.BeginDate <> Date.MinValue AndAlso dates.EndDate <> Date.MinValue Then
            where.Add("ga_Date >= @p" & values.Count)
            values.Add(dates.BeginDate.Date)
            where.Add("ga_Date < @p" & values.Count)
            values.Add(dates.EndDate.Date.AddDays(1))
        End If
        If where.Count > 0 Then sql &= " WHERE " & String.Join(" AND ", where)
        Dim cmd As New VistaDBCommand(sql, mConnection)
        For i As Integer = 0 To values.Count - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Dim ds As New DataSet()
        Dim adapter As New VistaDBDataAdapter(cmd)
        adapter.Fill(ds, "Rows")
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' The group of row, made with its labels from row the first time its key is met; row is
    ''' Nothing only for the one group of all.
    ''' </summary>
    Private Shared Function GroupOf(ByVal groups As Dictionary(Of String, StatView), ByVal row As DataRow, ByVal key As String,
                                    ByVal groupBy As StatViewFilter.StatViewFilterGroupBy) As StatView
        Dim id As String = If(key Is Nothing, "", CheckDBNullString(row(key)))
        Dim view As StatView = Nothing
        If groups.TryGetValue(id, view) Then Return view
        view = New StatView()
        With view
            Select Case groupBy
                Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                    .FirstName = CheckDBNullString(row("pl_FirstName"))
                    .LastName = CheckDBNullString(row("pl_LastName"))
                    .DisplayString = .FirstName & " " & .LastName
                Case StatViewFilter.StatViewFilterGroupBy.ByGame
                    .GameDate = If(IsDBNull(row("ga_Date")), Date.MinValue, CDate(row("ga_Date")))
                    .Opponent = CheckDBNullString(row("op_TeamName"))
                    .Game = .GameDate.ToShortDateString & " " & If(CheckDBNullBool(row("ga_HomeTeam")), "vs.", "@") & " " & .Opponent
                    .DisplayString = .Game
                Case StatViewFilter.StatViewFilterGroupBy.BySeason
                    .Season = CheckDBNullString(row("gt_Type")) & " " & CheckDBNullString(row("gt_Year"))
                    .DisplayString = .Season
                Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                    .Opponent = CheckDBNullString(row("op_TeamName"))
                    .DisplayString = .Opponent
                Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                    .Location = CheckDBNullString(row("fl_Name"))
                    .DisplayString = .Location
                Case Else
                    .DisplayString = "All"
            End Select
        End With
        groups.Add(id, view)
        Return view
    End Function

    Private Shared Function Number(ByVal value As Object) As Double
        Return If(IsDBNull(value), 0, CDbl(value))
    End Function

    ''' <summary>
    ''' Adds each figure's value to target's, or keeps the larger for the longs.
    ''' </summary>
    Private Shared Sub AddFigures(ByVal target As StatView, ByVal valueOf As Func(Of String, Double))
        For Each name As String In Figures
            Dim current As Double = CDbl(CallByName(target, name, CallType.Get))
            Dim value As Double = valueOf(name)
            CallByName(target, name, CallType.Let, If(Longs.Contains(name), Math.Max(current, value), current + value))
        Next
    End Sub

    ''' <summary>
    ''' Sets the figures that follow from the counts, each 0 where its divisor is 0.
    ''' </summary>
    Private Shared Sub Derive(ByVal v As StatView)
        With v
            .DefTkl = .DefSolo + .DefAst
            .PassPct = Ratio(100 * .PassComp, .PassAtt)
            .PassYPA = Ratio(.PassYds, .PassAtt)
            .PassYPG = Ratio(.PassYds, .G)
            ' NFL passer rating: four parts, each held to 0..2.375.
            .PassRating = If(.PassAtt = 0, 0, (RatingPart((Ratio(.PassComp, .PassAtt) - 0.3) * 5) +
                RatingPart((Ratio(.PassYds, .PassAtt) - 3) * 0.25) + RatingPart(Ratio(.PassTD, .PassAtt) * 20) +
                RatingPart(2.375 - Ratio(.PassINT, .PassAtt) * 25)) / 6 * 100)
            ' NCAA passing efficiency.
            .PassEff = Ratio(8.4 * .PassYds + 330 * .PassTD + 100 * .PassComp - 200 * .PassINT, .PassAtt)
            .RushYPA = Ratio(.RushYds, .RushAtt)
            .RushYPG = Ratio(.RushYds, .G)
            .RecYPC = Ratio(.RecYds, .RecRec)
            .RecYPG = Ratio(.RecYds, .G)
            .STKRAvg = Ratio(.STKRYds, .STKR)
            .STPRAvg = Ratio(.STPRYds, .STPR)
            .STPuntAvg = Ratio(.STPuntYds, .STPunts)
            .STKOAvg = Ratio(.STKOYds, .STKO)
            .STFGPct = Ratio(100 * .STFGM, .STFGA)
            .Yds = .PassYds + .RushYds + .RecYds
            .Pts = 6 * (.RushTD + .RecTD + .DefIntTD + .DefFRTD) + 2 * (.RushPAT + .RecPAT) + .STPAT + 3 * .STFGM
        End With
    End Sub

    Private Shared Function Ratio(ByVal dividend As Double, ByVal divisor As Double) As Double
        Return If(divisor = 0, 0, dividend / divisor)
    End Function

    Private Shared Function RatingPart(ByVal value As Double) As Double
        Return Math.Min(Math.Max(value, 0), 2.375)
    End Function

End Class
