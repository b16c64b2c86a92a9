''' <summary>
''' Names the kinds of report data; the members take the values 0 through 9 in declaration order.
''' </summary>
Public Enum ReportDataType
    DBQuery
    AllStat
    BattingStat
    PitchingStat
    FieldingStat
    ScatterChart
    GameLineup
    OffensiveStat
    DefensiveStat
    SpecialTeamStat

End Enum
