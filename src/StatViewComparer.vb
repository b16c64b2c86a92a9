' Orders StatView rows for a sortable statistics list, given the name of a column to sort on, a
' ListSortDirection from System.ComponentModel, and a grouping mode. Compare asks IsBefore twice,
' once each way round, and turns the two answers into -1, 1 or 0. IsBefore ranks first by
' SortOrder, which is always ascending, and only when SortOrder ties does it use the field named
' by the trimmed sort string. Names that mean the display column are handed to
' CompareDisplayField, which picks its field from the grouping mode. The three settings are set
' only by the constructors and read by every comparison, so one instance gives the same ordering
' for its whole life.
Imports System.ComponentModel

''' <summary>
''' Acts as the IComparer passed to a sort. Only the constructors assign its fields, so each
''' instance fixes one column, one direction and one grouping mode.
''' </summary>
Public Class StatViewComparer
    Implements IComparer(Of StatView)

    ''' <summary>
    ''' Column name matched in IsBefore after Trim. "DisplayString", "-1" and "" all route to
    ''' CompareDisplayField, and any name not listed there makes IsBefore throw. A Nothing value
    ''' fails at the Trim call with a NullReferenceException.
    ''' </summary>
    Private mSortStat As String
    ''' <summary>
    ''' Only Ascending is tested explicitly, so every other value takes the reversed branches. The
    ''' reversal never applies to SortOrder, which stays ascending either way.
    ''' </summary>
    Private mDirection As ListSortDirection
    ''' <summary>
    ''' Defaults to None, so the first two constructors order display-column sorts by DisplayString.
    ''' </summary>
    Private mDisplayField As StatViewFilter.StatViewFilterGroupBy = _
    StatViewFilter.StatViewFilterGroupBy.None

    ''' <summary>
    ''' Empty sort name, Ascending and grouping None: rows order by SortOrder, then by DisplayString
    ''' from low to high.
    ''' </summary>
    Public Sub New()
        mSortStat = ""
        mDirection = ListSortDirection.Ascending
    End Sub

    ''' <summary>
    ''' Leaves the grouping at None, so if SortStat names the display column the order falls back to
    ''' DisplayString.
    ''' </summary>
    Public Sub New(ByVal SortStat As String, _
    ByVal direction As ListSortDirection)
        mSortStat = SortStat
        mDirection = direction
    End Sub

    ''' <summary>
    ''' Use this form when the display column shows a grouping field such as season or opponent, so
    ''' sorting that column follows the grouped value rather than its display text.
    ''' </summary>
    Public Sub New(ByVal SortStat As String, _
    ByVal direction As ListSortDirection, ByVal displayField As StatViewFilter.StatViewFilterGroupBy)
        mSortStat = SortStat
        mDirection = direction
        mDisplayField = displayField
    End Sub

    ''' <summary>
    ''' Returns -1 when x belongs before y on the field chosen by mDirection and mDisplayField,
    ''' otherwise 0. It relies on VB widening a Boolean True to -1 when returned as Integer. A
    ''' grouping value missing from both Select lists leaves the function without a Return, so it
    ''' yields 0 and the pair counts as equal.
    ''' </summary>
    Private Function CompareDisplayField(ByVal x As StatView, ByVal y As StatView) _
    As Integer
        If mDirection = ListSortDirection.Ascending Then
            Select Case mDisplayField
                Case StatViewFilter.StatViewFilterGroupBy.ByGame
                    ' ByGame orders by date and consults the opponent only on equal dates. For
                    ' example, two rows on the same date against "Alpha" and "Bravo" give -1 for x
                    ' = Alpha when ascending.
                    If x.GameDate = y.GameDate Then
                        Return x.Opponent < y.Opponent
                    Else
                        Return x.GameDate < y.GameDate
                    End If
                Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                    Return x.Location < y.Location
                Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                    Return x.Opponent < y.Opponent
                Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                    Return x.SortablePlayerName < y.SortablePlayerName
                Case StatViewFilter.StatViewFilterGroupBy.BySeason
                    Return x.Season < y.Season
                Case StatViewFilter.StatViewFilterGroupBy.None
                    ' With no grouping, the display text itself is the key, so rows order by what
                    ' the user sees.
                    Return x.DisplayString < y.DisplayString
            End Select
        Else
            ' The descending branch swaps x and y rather than flipping the operator. y < x is the
            ' same test as x > y, so larger values come first.
            Select Case mDisplayField
                Case StatViewFilter.StatViewFilterGroupBy.ByGame
                    ' Descending puts the latest date first. On a shared date, opponents are also
                    ' reversed, which keeps the two keys moving in the same direction.
                    If y.GameDate = x.GameDate Then
                        Return y.Opponent < x.Opponent
                    Else
                        Return y.GameDate < x.GameDate
                    End If
                Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                    Return y.Location < x.Location
                Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                    Return y.Opponent < x.Opponent
                Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                    Return y.SortablePlayerName < x.SortablePlayerName
                Case StatViewFilter.StatViewFilterGroupBy.BySeason
                    Return y.Season < x.Season
                Case StatViewFilter.StatViewFilterGroupBy.None
                    Return y.DisplayString < x.DisplayString
            End Select
        End If
    End Function

    ''' <summary>
    ''' Example with sort name PassYds, ascending, equal SortOrder, x.PassYds = 300 and y.PassYds =
    ''' 250. IsBefore(x, y) tests 300 &lt; 250 and gives 0. IsBefore(y, x) tests 250 &lt; 300 and
    ''' gives -1, so Compare returns 1 and y sorts first.
    ''' </summary>
    Public Function Compare(ByVal x As StatView, ByVal y As StatView) _
    As Integer Implements System.Collections.Generic.IComparer(Of StatView).Compare
        ' The test is for non-zero because IsBefore signals "before" with -1, not 1. A check for =
        ' 1 would never match.
        If IsBefore(x, y) <> 0 Then Return -1
        ' For a strict less-than test, the two calls cannot both be non-zero. When both are 0, the
        ' rows tie and Compare reports them as equal.
        If IsBefore(y, x) <> 0 Then Return 1
        Return 0
    End Function

    ' This implements comparision logic to compare two
    ' StatView objects for sort.
    Private Function IsBefore(ByVal x As StatView, ByVal y As StatView) _
    As Integer
        ' Splits on direction first, so each branch holds one comparison operator. Either way the
        ' result is -1 when x strictly precedes y and 0 otherwise, never positive. Compare depends
        ' on that range.
        If mDirection = ListSortDirection.Ascending Then
            ' SortOrder acts as the primary key. The selected column only breaks ties between rows
            ' that share a SortOrder value.
            If x.SortOrder = y.SortOrder Then
                ' Trim lets a padded column name match its Case. The match is exact otherwise, so
                ' the names here must agree with the names the caller passes.
                Select Case mSortStat.Trim
                    Case "DisplayString"
                        Return CompareDisplayField(x, y)
                    ' "-1" and "" are treated exactly like "DisplayString", so a caller with no
                    ' particular column selected still gets the display ordering.
                    Case "-1"
                        Return CompareDisplayField(x, y)
                    Case ""
                        Return CompareDisplayField(x, y)
                    ' Player and PlayerName are two names for one ordering, and both use
                    ' SortablePlayerName rather than a raw name.
                    Case "Player"
                        Return x.SortablePlayerName < y.SortablePlayerName
                    Case "PlayerName"
                        Return x.SortablePlayerName < y.SortablePlayerName
                    Case "Game"
                        ' This repeats the ByGame logic in CompareDisplayField, date first and
                        ' opponent on a tie, so changes to one should be mirrored in the other.
                        If x.GameDate = y.GameDate Then
                            Return x.Opponent < y.Opponent
                        Else
                            Return x.GameDate < y.GameDate
                        End If
                    Case "Season"
                        Return x.Season < y.Season
                    Case "Location"
                        Return x.Location < y.Location
                    Case "Opponent"
                        Return x.Opponent < y.Opponent
                    Case "G"
                        ' Each statistic case compares one property with no secondary key. Rows
                        ' with equal values return 0 both ways, and their final order is left to
                        ' the sorting routine.
                        Return x.G < y.G
                    Case "Yds"
                        Return x.Yds < y.Yds
                    Case "Pts"
                        Return x.Pts < y.Pts
                    Case "Pen"
                        Return x.Pen < y.Pen
                    Case "PenYds"
                        Return x.PenYds < y.PenYds
                        ' Pass
                    Case "PassAtt"
                        Return x.PassAtt < y.PassAtt
                    Case "PassComp"
                        Return x.PassComp < y.PassComp
                    Case "PassPct"
                        Return x.PassPct < y.PassPct
                    Case "PassYds"
                        Return x.PassYds < y.PassYds
                    Case "PassYPG"
                        Return x.PassYPG < y.PassYPG
                    Case "PassYPA"
                        Return x.PassYPA < y.PassYPA
                    Case "PassRating"
                        Return x.PassRating < y.PassRating
                    Case "PassEff"
                        Return x.PassEff < y.PassEff
                    Case "PassTD"
                        Return x.PassTD < y.PassTD
                    Case "PassINT"
                        Return x.PassINT < y.PassINT
                    Case "PassSck"
                        Return x.PassSck < y.PassSck
                    Case "PassYL"
                        Return x.PassYL < y.PassYL
                    Case "PassLong"
                        Return x.PassLong < y.PassLong
                    Case "PassFD"
                        Return x.PassFD < y.PassFD
                    Case "PassPAT"
                        Return x.PassPAT < y.PassPAT
                        ' Rush
                    Case "RushYds"
                        Return x.RushYds < y.RushYds
                    Case "RushAtt"
                        Return x.RushAtt < y.RushAtt
                    Case "RushYPG"
                        Return x.RushYPG < y.RushYPG
                    Case "RushYPA"
                        Return x.RushYPA < y.RushYPA
                    Case "RushTD"
                        Return x.RushTD < y.RushTD
                    Case "RushLong"
                        Return x.RushLong < y.RushLong
                    Case "RushFD"
                        Return x.RushFD < y.RushFD
                    Case "RushPAT"
                        Return x.RushPAT < y.RushPAT
                    Case "RushFum"
                        Return x.RushFum < y.RushFum
                    Case "RushLost"
                        Return x.RushLost < y.RushLost
                        ' Rec
                    Case "RecRec"
                        Return x.RecRec < y.RecRec
                    Case "RecYds"
                        Return x.RecYds < y.RecYds
                    Case "RecYPC"
                        Return x.RecYPC < y.RecYPC
                    Case "RecYPG"
                        Return x.RecYPG < y.RecYPG
                    Case "RecLong"
                        Return x.RecLong < y.RecLong
                    Case "RecYAC"
                        Return x.RecYAC < y.RecYAC
                    Case "RecTD"
                        Return x.RecTD < y.RecTD
                    Case "RecDrops"
                        Return x.RecDrops < y.RecDrops
                    Case "RecAtt"
                        Return x.RecAtt < y.RecAtt
                    Case "RecFD"
                        Return x.RecFD < y.RecFD
                    Case "RecPAT"
                        Return x.RecPAT < y.RecPAT
                        ' Def
                    Case "DefSolo"
                        Return x.DefSolo < y.DefSolo
                    Case "DefAst"
                        Return x.DefAst < y.DefAst
                    Case "DefTkl"
                        Return x.DefTkl < y.DefTkl
                    Case "DefSack"
                        Return x.DefSack < y.DefSack
                    Case "DefTFL"
                        Return x.DefTFL < y.DefTFL
                    Case "DefInt"
                        Return x.DefInt < y.DefInt
                    Case "DefIntYds"
                        Return x.DefIntYds < y.DefIntYds
                    Case "DefIntTD"
                        Return x.DefIntTD < y.DefIntTD
                    Case "DefFF"
                        Return x.DefFF < y.DefFF
                    Case "DefFR"
                        Return x.DefFR < y.DefFR
                    Case "DefFRY"
                        Return x.DefFRY < y.DefFRY
                    Case "DefFRTD"
                        Return x.DefFRTD < y.DefFRTD
                    Case "DefPen"
                        Return x.DefPen < y.DefPen
                    Case "DefPenYds"
                        Return x.DefPenYds < y.DefPenYds
                        ' ST
                    Case "STKR"
                        Return x.STKR < y.STKR
                    Case "STKRYds"
                        Return x.STKRYds < y.STKRYds
                    Case "STKRAvg"
                        Return x.STKRAvg < y.STKRAvg
                    Case "STKRLong"
                        Return x.STKRLong < y.STKRLong
                    Case "STPR"
                        Return x.STPR < y.STPR
                    Case "STPRYds"
                        Return x.STPRYds < y.STPRYds
                    Case "STPRAvg"
                        Return x.STPRAvg < y.STPRAvg
                    Case "STPRFC"
                        Return x.STPRFC < y.STPRFC
                    Case "STPRLong"
                        Return x.STPRLong < y.STPRLong
                    Case "STPunts"
                        Return x.STPunts < y.STPunts
                    Case "STPuntLong"
                        Return x.STPuntLong < y.STPuntLong
                    Case "STPuntYds"
                        Return x.STPuntYds < y.STPuntYds
                    Case "STPuntI20"
                        Return x.STPuntI20 < y.STPuntI20
                    Case "STPuntAvg"
                        Return x.STPuntAvg < y.STPuntAvg
                    Case "STPen"
                        Return x.STPen < y.STPen
                    Case "STPenYds"
                        Return x.STPenYds < y.STPenYds
                    Case "STFGB"
                        Return x.STFGB < y.STFGB
                    Case "STBK"
                        Return x.STBK < y.STBK
                    Case "STFGA"
                        Return x.STFGA < y.STFGA
                    Case "STFGM"
                        Return x.STFGM < y.STFGM
                    Case "STFGPct"
                        Return x.STFGPct < y.STFGPct
                    Case "STFGLong"
                        Return x.STFGLong < y.STFGLong
                    Case "STPATAtt"
                        Return x.STPATAtt < y.STPATAtt
                    Case "STPAT"
                        Return x.STPAT < y.STPAT
                    Case "STKO"
                        Return x.STKO < y.STKO
                    Case "STKOYds"
                        Return x.STKOYds < y.STKOYds
                    Case "STKOAvg"
                        Return x.STKOAvg < y.STKOAvg
                    ' Any name not listed above throws. A new StatView column becomes sortable
                    ' only once a Case with its exact name is added here and in the descending
                    ' branch.
                    Case Else
                        Throw New ApplicationException("No sort")
                End Select
            Else
                ' Rows with different SortOrder never reach the column comparison. The lower
                ' SortOrder always comes first.
                Return x.SortOrder < y.SortOrder
            End If
        Else
            ' The descending branch mirrors the ascending one with > in place of <, so the larger
            ' value precedes and equal values still give 0.
            If x.SortOrder = y.SortOrder Then
                Select Case mSortStat.Trim
                    Case "DisplayString"
                        ' The display-column names go to CompareDisplayField unchanged, because
                        ' that method reads mDirection itself and does its own reversal.
                        Return CompareDisplayField(x, y)
                    Case "-1"
                        Return CompareDisplayField(x, y)
                    Case ""
                        Return CompareDisplayField(x, y)
                    Case "Player"
                        ' Reverse alphabetical order by SortablePlayerName under the project's
                        ' string comparison setting.
                        Return x.SortablePlayerName > y.SortablePlayerName
                    Case "PlayerName"
                        Return x.SortablePlayerName > y.SortablePlayerName
                    Case "Game"
                        ' The later date comes first. On equal dates the opponent breaks the tie,
                        ' also in reverse.
                        If x.GameDate = y.GameDate Then
                            Return x.Opponent > y.Opponent
                        Else
                            Return x.GameDate > y.GameDate
                        End If
                    Case "Season"
                        Return x.Season > y.Season
                    Case "Location"
                        Return x.Location > y.Location
                    Case "Opponent"
                        Return x.Opponent > y.Opponent
                    Case "G"
                        ' A descending sort on a count puts the largest value first. For example,
                        ' G values of 12 and 9 put the 12 row ahead.
                        Return x.G > y.G
                    Case "Yds"
                        Return x.Yds > y.Yds
                    Case "Pts"
                        Return x.Pts > y.Pts
                    Case "Pen"
                        Return x.Pen > y.Pen
                    Case "PenYds"
                        Return x.PenYds > y.PenYds
                        ' Pass
                    Case "PassAtt"
                        Return x.PassAtt > y.PassAtt
                    Case "PassComp"
                        Return x.PassComp > y.PassComp
                    Case "PassPct"
                        Return x.PassPct > y.PassPct
                    Case "PassYds"
                        Return x.PassYds > y.PassYds
                    Case "PassYPG"
                        Return x.PassYPG > y.PassYPG
                    Case "PassYPA"
                        Return x.PassYPA > y.PassYPA
                    Case "PassRating"
                        Return x.PassRating > y.PassRating
                    Case "PassEff"
                        Return x.PassEff > y.PassEff
                    Case "PassTD"
                        Return x.PassTD > y.PassTD
                    Case "PassINT"
                        Return x.PassINT > y.PassINT
                    Case "PassSck"
                        Return x.PassSck > y.PassSck
                    Case "PassYL"
                        Return x.PassYL > y.PassYL
                    Case "PassLong"
                        Return x.PassLong > y.PassLong
                    Case "PassFD"
                        Return x.PassFD > y.PassFD
                    Case "PassPAT"
                        Return x.PassPAT > y.PassPAT
                        ' Rush
                    Case "RushYds"
                        Return x.RushYds > y.RushYds
                    Case "RushAtt"
                        Return x.RushAtt > y.RushAtt
                    Case "RushYPG"
                        Return x.RushYPG > y.RushYPG
                    Case "RushYPA"
                        Return x.RushYPA > y.RushYPA
                    Case "RushTD"
                        Return x.RushTD > y.RushTD
                    Case "RushLong"
                        Return x.RushLong > y.RushLong
                    Case "RushFD"
                        Return x.RushFD > y.RushFD
                    Case "RushPAT"
                        Return x.RushPAT > y.RushPAT
                    Case "RushFum"
                        Return x.RushFum > y.RushFum
                    Case "RushLost"
                        ' The rush, receiving, defense and special teams cases below follow the
                        ' same pattern: one property, compared with >.
                        Return x.RushLost > y.RushLost
                        ' Rec
                    Case "RecRec"
                        Return x.RecRec > y.RecRec
                    Case "RecYds"
                        Return x.RecYds > y.RecYds
                    Case "RecYPC"
                        Return x.RecYPC > y.RecYPC
                    Case "RecYPG"
                        Return x.RecYPG > y.RecYPG
                    Case "RecLong"
                        Return x.RecLong > y.RecLong
                    Case "RecYAC"
                        Return x.RecYAC > y.RecYAC
                    Case "RecTD"
                        Return x.RecTD > y.RecTD
                    Case "RecDrops"
                        Return x.RecDrops > y.RecDrops
                    Case "RecAtt"
                        Return x.RecAtt > y.RecAtt
                    Case "RecFD"
                        Return x.RecFD > y.RecFD
                    Case "RecPAT"
                        Return x.RecPAT > y.RecPAT
                        ' Def
                    Case "DefSolo"
                        Return x.DefSolo > y.DefSolo
                    Case "DefAst"
                        Return x.DefAst > y.DefAst
                    Case "DefTkl"
                        Return x.DefTkl > y.DefTkl
                    Case "DefSack"
                        Return x.DefSack > y.DefSack
                    Case "DefTFL"
                        Return x.DefTFL > y.DefTFL
                    Case "DefInt"
                        Return x.DefInt > y.DefInt
                    Case "DefIntYds"
                        Return x.DefIntYds > y.DefIntYds
                    Case "DefIntTD"
                        Return x.DefIntTD > y.DefIntTD
                    Case "DefFF"
                        Return x.DefFF > y.DefFF
                    Case "DefFR"
                        Return x.DefFR > y.DefFR
                    Case "DefFRY"
                        Return x.DefFRY > y.DefFRY
                    Case "DefFRTD"
                        Return x.DefFRTD > y.DefFRTD
                    Case "DefPen"
                        Return x.DefPen > y.DefPen
                    Case "DefPenYds"
                        Return x.DefPenYds > y.DefPenYds
                        ' ST
                    Case "STKR"
                        Return x.STKR > y.STKR
                    Case "STKRYds"
                        Return x.STKRYds > y.STKRYds
                    Case "STKRAvg"
                        Return x.STKRAvg > y.STKRAvg
                    Case "STKRLong"
                        Return x.STKRLong > y.STKRLong
                    Case "STPR"
                        Return x.STPR > y.STPR
                    Case "STPRYds"
                        Return x.STPRYds > y.STPRYds
                    Case "STPRAvg"
                        Return x.STPRAvg > y.STPRAvg
                    Case "STPRFC"
                        Return x.STPRFC > y.STPRFC
                    Case "STPRLong"
                        Return x.STPRLong > y.STPRLong
                    Case "STPunts"
                        Return x.STPunts > y.STPunts
                    Case "STPuntLong"
                        Return x.STPuntLong > y.STPuntLong
                    Case "STPuntYds"
                        Return x.STPuntYds > y.STPuntYds
                    Case "STPuntI20"
                        Return x.STPuntI20 > y.STPuntI20
                    Case "STPuntAvg"
                        Return x.STPuntAvg > y.STPuntAvg
                    Case "STPen"
                        Return x.STPen > y.STPen
                    Case "STPenYds"
                        Return x.STPenYds > y.STPenYds
                    Case "STFGB"
                        Return x.STFGB > y.STFGB
                    Case "STBK"
                        Return x.STBK > y.STBK
                    Case "STFGA"
                        Return x.STFGA > y.STFGA
                    Case "STFGM"
                        Return x.STFGM > y.STFGM
                    Case "STFGPct"
                        Return x.STFGPct > y.STFGPct
                    Case "STFGLong"
                        Return x.STFGLong > y.STFGLong
                    Case "STPATAtt"
                        Return x.STPATAtt > y.STPATAtt
                    Case "STPAT"
                        Return x.STPAT > y.STPAT
                    Case "STKO"
                        Return x.STKO > y.STKO
                    Case "STKOYds"
                        Return x.STKOYds > y.STKOYds
                    Case "STKOAvg"
                        Return x.STKOAvg > y.STKOAvg
                    Case Else
                        ' Same failure as the ascending branch, so a column missing from either
                        ' list throws only in that direction.
                        Throw New ApplicationException("No sort")
                End Select
            Else
                ' SortOrder still uses < in the descending branch. With SortOrder values 1 and 2,
                ' the row with 1 stays ahead, so the blocks keep their places and only the rows
                ' inside each block are reversed.
                Return x.SortOrder < y.SortOrder
            End If
        End If
    End Function


End Class
