''' <summary>
''' The stat columns offered for sorting, report parameters and the report field chooser, in three
''' groups. ColumnName is the StatView property, ShortName the team-stats grid header, LongName the
''' quick-stats label, and DisplayBitColumn numbers each column from 0 within its group.
''' </summary>
Public Class StatColumns
    ''' <summary>
    ''' 40 entries, numbered 0 to 39. For example, "PassAtt|Pass Att|Passing Att" is fifth, so its
    ''' DisplayBitColumn is 4. These are instance initializers, so every StatColumns object builds
    ''' its own lists.
    ''' </summary>
    Public ReadOnly Property OffenseItems As List(Of StatColumn) = MakeItems( _
        "Yds|Yds|Yds", "Pts|Pts|Pts", "Pen|Pen|Pen", "PenYds|Pen Yds|Pen Yds", _
        "PassAtt|Pass Att|Passing Att", "PassComp|Pass Comp|Passing Comp", "PassPct|Pass Pct|Passing Pct", _
        "PassYds|Pass Yds|Passing Yds", "PassYPG|Pass YPG|Passing YPG", "PassYPA|Pass YPA|Passing YPA", _
        "PassRating|Rating|Passing Rating", "PassEff|Eff|Passing Eff", "PassTD|Pass TD|Passing TD", _
        "PassINT|Pass INT|Passing Int", "PassSck|Pass Sck|Passing Sacks", "PassYL|Pass YL|Passing Yds Lost", _
        "PassLong|Pass Long|Passing Long", "PassFD|Pass FD|Passing FD", "PassPAT|Pass PAT|Passing PAT", _
        "RushYds|Rush Yds|Rushing Yds", "RushAtt|Rush Att|Rushing Att", "RushYPG|Rush YPG|Rushing YPG", _
        "RushYPA|Rush YPA|Rushing YPA", "RushTD|Rush TD|Rushing TD", "RushLong|Rush Long|Rushing Long", _
        "RushFD|Rush FD|Rushing FD", "RushPAT|Rush PAT|Rushing PAT", "RushFum|Rush Fum|Rushing Fum", _
        "RushLost|Rush Lost|Rushing Lost", _
        "RecRec|Rec|Receiving Rec", "RecYds|Rec Yds|Receiving Yds", "RecYPC|Rec YPC|Receiving YPC", _
        "RecYPG|Rec YPG|Receiving YPG", "RecLong|Rec Long|Receiving Long", "RecYAC|Rec YAC|Receiving YAC", _
        "RecTD|Rec TD|Receiving TD", "RecDrops|Rec Drops|Receiving Drops", "RecAtt|Rec Att|Receiving Att", _
        "RecFD|Rec FD|Receiving FD", "RecPAT|Rec PAT|Receiving PAT")

    ''' <summary>
    ''' 14 entries, numbered from 0 again, so DefSolo is 0 and DefInt is 5. DisplayBitColumn values
    ''' repeat across groups, so a bit number only has meaning together with its group.
    ''' </summary>
    Public ReadOnly Property DefenseItems As List(Of StatColumn) = MakeItems( _
        "DefSolo|Solo|Solo", "DefAst|Ast|Ast", "DefTkl|Tkl|Tkl", "DefSack|Sack|Sacks", "DefTFL|TFL|TFL", _
        "DefInt|Int|Int", "DefIntYds|Int Yds|Int Yds", "DefIntTD|Int TD|Int TD", "DefFF|Frc Fum|FF", _
        "DefFR|Fum Rec|Fum Rec", "DefFRY|Fum Rec Yds|Fum Rec Yds", "DefFRTD|Fum Rec TD|Fum Rec TD", _
        "DefPen|Def Pen|Pen", "DefPenYds|Pen Yds|Pen Yds")

    ''' <summary>
    ''' 27 entries, numbered 0 to 26. ShortNames such as "Pen Yds" also appear in other groups, so
    ''' they are unique only within a group.
    ''' </summary>
    Public ReadOnly Property SpecialTeamItems As List(Of StatColumn) = MakeItems( _
        "STKR|KR|KR", "STKRYds|KR Yds|KR Yds", "STKRAvg|KR Avg|KR Avg", "STKRLong|KR Long|KR Long", _
        "STPR|PR|PR", "STPRYds|PR Yds|PR Yds", "STPRAvg|PR Avg|PR Avg", "STPRFC|FC|PR FC", _
        "STPRLong|PR Long|PR Long", "STPunts|Punts|Punts", "STPuntLong|Punt Long|Punt Long", _
        "STPuntYds|Punt Yds|Punt Yds", "STPuntI20|Punt <20|Punt <20", "STPuntAvg|Punt Avg|Punt Avg", _
        "STFGB|FGB|FG Blk", "STBK|Blk Kck|Blk Kck", "STFGM|FG|FG", "STFGA|FG Att|FG A", "STFGPct|FG Pct|FG Pct", _
        "STFGLong|FG Long|FG Long", "STPAT|PAT|PAT", "STPATAtt|PAT Att|PAT Att", "STKO|KO|KO", _
        "STKOYds|KO Yds|KO Yds", "STKOAvg|KO Avg|KO Avg", "STPen|Pen|Pen", "STPenYds|Pen Yds|Pen Yds")

    Public Shared Function GetNewStatColumns() As StatColumns
        ' Each call builds fresh lists, so a caller that changes one list leaves other StatColumns
        ' objects unchanged.
        Return New StatColumns()
    End Function

    ''' <summary>
    ''' Each entry is "ColumnName|ShortName|LongName"; its place in the list is its DisplayBitColumn.
    ''' </summary>
    Private Shared Function MakeItems(ByVal ParamArray entries() As String) As List(Of StatColumn)
        Dim items As New List(Of StatColumn)
        For Each entry As String In entries
            ' Every entry needs at least two bars, or parts(2) throws IndexOutOfRangeException.
            ' Text after a third bar is ignored.
            Dim parts() As String = entry.Split("|"c)
            ' items.Count is read before Add, so the first entry gets 0 and the nth entry gets
            ' n-1.
            items.Add(New StatColumn With {.ColumnName = parts(0), .ShortName = parts(1), .LongName = parts(2), .DisplayBitColumn = items.Count})
        Next
        Return items
    End Function
End Class
