''' <summary>
''' Holds one row of player statistics as private fields, each exposed through a property. The row
''' has identity and context values (names, opponent, season, location, game, date), whole-number
''' counts and yardages, and Single values for averages, percentages and ratings. The class computes
''' nothing from its own counts: every average, percentage and total reads back exactly what a
''' caller last assigned. The only derived values are three read-only name properties that join the
''' first and last names at the moment they are read. No call order is required, and no setter
''' checks its value against any other field, so callers that fill the counts must also fill the
''' related averages and totals.
''' </summary>
Public Class StatView

#Region "Members"

    ''' <summary>
    ''' Explicitly zero, which is also the Integer default; nothing in this class reads it, so its
    ''' meaning comes entirely from callers that sort rows.
    ''' </summary>
    Dim mSortOrder As Integer = 0
    ''' <summary>
    ''' Starts as Nothing and is never built from the other fields; it holds only what a caller
    ''' assigns through DisplayString.
    ''' </summary>
    Dim mDisplayString As String
    ''' <summary>
    ''' The name fields start as Nothing until assigned; PlayerName, Player and SortablePlayerName
    ''' all read them on every access, so a name change shows up in all three at once.
    ''' </summary>
    Dim mFirstName As String
    Dim mLastName As String
    Dim mOpponent As String
    Dim mSeason As String
    Dim mLocation As String
    Dim mGame As String
    ''' <summary>
    ''' A DateTime is a value type, so an unset game date reads back as DateTime.MinValue rather
    ''' than Nothing.
    ''' </summary>
    Dim mGameDate As DateTime
    ''' <summary>
    ''' Kept as a signed Integer even though the G property exposes UInteger; the property's setter
    ''' is the only writer and rejects anything above Integer.MaxValue, so this field never goes
    ''' negative.
    ''' </summary>
    Dim mG As Integer
    Dim mYds As Integer
    Dim mPts As Integer
    Dim mPen As Integer
    Dim mPenYds As Integer
    Dim mPassAtt As Integer
    Dim mPassComp As Integer
    ''' <summary>
    ''' This and the other Single fields are stored independently of the counts they summarize; no
    ''' member of the class writes them except their own setters.
    ''' </summary>
    Dim mPassPct As Single
    Dim mPassYds As Integer
    Dim mPassYPG As Single
    Dim mPassYPA As Single
    Dim mPassRating As Single
    Dim mPassEff As Single
    Dim mPassTD As Integer
    Dim mPassINT As Integer
    Dim mPassSck As Integer
    Dim mPassYL As Integer
    Dim mPassLong As Integer
    Dim mPassFD As Integer
    Dim mPassPAT As Integer
    Dim mRushYds As Integer
    Dim mRushAtt As Integer
    Dim mRushYPG As Single
    Dim mRushYPA As Single
    Dim mRushTD As Integer
    Dim mRushLong As Integer
    Dim mRushFD As Integer
    Dim mRushPAT As Integer
    Dim mRushFum As Integer
    Dim mRushLost As Integer
    Dim mRecRec As Integer
    Dim mRecYds As Integer
    Dim mRecYPC As Single
    Dim mRecYPG As Single
    Dim mRecLong As Integer
    Dim mRecYAC As Integer
    Dim mRecTD As Integer
    Dim mRecDrops As Integer
    Dim mRecAtt As Integer
    Dim mRecFD As Integer
    Dim mRecPAT As Integer
    Dim mDefSolo As Integer
    Dim mDefAst As Integer
    Dim mDefTkl As Integer
    ''' <summary>
    ''' Declared Single, unlike the other defensive counts, so it can hold fractional values such as
    ''' 1.5 without rounding.
    ''' </summary>
    Dim mDefSack As Single
    Dim mDefTFL As Integer
    Dim mDefInt As Integer
    Dim mDefIntYds As Integer
    Dim mDefIntTD As Integer
    Dim mDefFF As Integer
    Dim mDefFR As Integer
    Dim mDefFRY As Integer
    Dim mDefFRTD As Integer
    Dim mDefPen As Integer
    Dim mDefPenYds As Integer
    Dim mSTKR As Integer
    Dim mSTKRYds As Integer
    Dim mSTKRAvg As Single
    Dim mSTKRLong As Integer
    Dim mSTPR As Integer
    Dim mSTPRYds As Integer
    Dim mSTPRAvg As Single
    Dim mSTPRFC As Integer
    Dim mSTPRLong As Integer
    Dim mSTPunts As Integer
    Dim mSTPuntLong As Integer
    Dim mSTPuntYds As Integer
    Dim mSTPuntI20 As Integer
    Dim mSTPuntAvg As Single
    Dim mSTPen As Integer
    Dim mSTPenYds As Integer
    Dim mSTFGB As Integer
    Dim mSTBK As Integer
    Dim mSTFGA As Integer
    Dim mSTFGM As Integer
    Dim mSTFGPct As Single
    Dim mSTFGLong As Integer
    Dim mSTPATAtt As Integer
    Dim mSTPAT As Integer
    Dim mSTKO As Integer
    Dim mSTKOYds As Integer
    Dim mSTKOAvg As Single

#End Region

#Region "Properties"

    ''' <summary>
    ''' Plain stored integer; the class does not compare rows or sort on it itself, so any ordering
    ''' rule lives with the caller.
    ''' </summary>
    Public Property SortOrder() As Integer
        Get
            Return mSortOrder
        End Get
        Set(ByVal value As Integer)
            mSortOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Returns whatever text was last assigned, or Nothing if never set; it does not reflect later
    ''' changes to names or statistics.
    ''' </summary>
    Public Property DisplayString() As String
        Get
            Return mDisplayString
        End Get
        Set(ByVal value As String)
            mDisplayString = value
        End Set
    End Property

    ''' <summary>
    ''' Joins first and last name with one space; the &amp; operator treats Nothing as an empty
    ''' string, so with both unset the result is " ", and with first name "A" and no last name it is
    ''' "A ".
    ''' </summary>
    Public ReadOnly Property PlayerName() As String
        Get
            Return mFirstName & " " & mLastName
        End Get
    End Property

    ''' <summary>
    ''' Builds the same string as PlayerName from the same two fields, so both always return
    ''' identical text; changing the expression in one does not change the other.
    ''' </summary>
    Public ReadOnly Property Player() As String
        Get
            Return mFirstName & " " & mLastName
        End Get
    End Property

    Public Property FirstName() As String
        Get
            Return mFirstName
        End Get
        Set(ByVal value As String)
            mFirstName = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return mLastName
        End Get
        Set(ByVal value As String)
            mLastName = value
        End Set
    End Property

    ''' <summary>
    ''' Puts the last name first, then a comma and space, then the first name: last name "B" and
    ''' first name "A" give "B, A". Because the last name leads the string, an ordinary string sort
    ''' orders rows by last name and breaks ties by first name; with both names unset the result is
    ''' ", ".
    ''' </summary>
    Public ReadOnly Property SortablePlayerName() As String
        Get
            Return mLastName & ", " & mFirstName
        End Get
    End Property

    Public Property Opponent() As String
        Get
            Return mOpponent
        End Get
        Set(ByVal value As String)
            mOpponent = value
        End Set
    End Property

    ''' <summary>
    ''' No range check is made, so any DateTime, including the default minimum, is accepted and
    ''' returned unchanged.
    ''' </summary>
    Public Property GameDate() As DateTime
        Get
            Return mGameDate
        End Get
        Set(ByVal value As DateTime)
            mGameDate = value
        End Set
    End Property

    Public Property Season() As String
        Get
            Return mSeason
        End Get
        Set(ByVal value As String)
            mSeason = value
        End Set
    End Property

    Public Property Location() As String
        Get
            Return mLocation
        End Get
        Set(ByVal value As String)
            mLocation = value
        End Set
    End Property

    Public Property Game() As String
        Get
            Return mGame
        End Get
        Set(ByVal value As String)
            mGame = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the signed field as UInteger. Setting a value above 2147483647, for example
    ''' 3000000000, makes CInt throw an OverflowException before the field is written, so mG keeps
    ''' its old value. Because that setter is the only writer, mG stays non-negative and the CUInt
    ''' in the getter cannot overflow.
    ''' </summary>
    Public Property G() As UInteger
        Get
            Return CUInt(mG)
        End Get
        Set(ByVal value As UInteger)
            mG = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' A stored total, not a sum: setting PassYds to 200 and RushYds to 100 leaves Yds at whatever
    ''' was last assigned. Like every Integer setter here it accepts negative values as given.
    ''' </summary>
    Public Property Yds() As Integer
        Get
            Return mYds
        End Get
        Set(ByVal value As Integer)
            mYds = value
        End Set
    End Property

    Public Property Pts() As Integer
        Get
            Return mPts
        End Get
        Set(ByVal value As Integer)
            mPts = value
        End Set
    End Property

    Public Property Pen() As Integer
        Get
            Return mPen
        End Get
        Set(ByVal value As Integer)
            mPen = value
        End Set
    End Property

    Public Property PenYds() As Integer
        Get
            Return mPenYds
        End Get
        Set(ByVal value As Integer)
            mPenYds = value
        End Set
    End Property

    Public Property PassAtt() As Integer
        Get
            Return mPassAtt
        End Get
        Set(ByVal value As Integer)
            mPassAtt = value
        End Set
    End Property

    Public Property PassComp() As Integer
        Get
            Return mPassComp
        End Get
        Set(ByVal value As Integer)
            mPassComp = value
        End Set
    End Property

    ''' <summary>
    ''' Not recomputed from the counts. After PassComp = 12 and PassAtt = 20 it still returns its
    ''' previous value, not 60 or 0.6, until a caller assigns it; whatever scale the caller uses is
    ''' kept.
    ''' </summary>
    Public Property PassPct() As Single
        Get
            Return mPassPct
        End Get
        Set(ByVal value As Single)
            mPassPct = value
        End Set
    End Property

    Public Property PassYds() As Integer
        Get
            Return mPassYds
        End Get
        Set(ByVal value As Integer)
            mPassYds = value
        End Set
    End Property

    ''' <summary>
    ''' Not divided by G here: with G = 4 and PassYds = 800 this stays at its last assigned value
    ''' rather than becoming 200.
    ''' </summary>
    Public Property PassYPG() As Single
        Get
            Return mPassYPG
        End Get
        Set(ByVal value As Single)
            mPassYPG = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; because nothing divides PassYds by PassAtt here, a PassAtt of zero causes
    ''' no division error in this class.
    ''' </summary>
    Public Property PassYPA() As Single
        Get
            Return mPassYPA
        End Get
        Set(ByVal value As Single)
            mPassYPA = value
        End Set
    End Property

    ''' <summary>
    ''' Returned exactly as assigned; no rating formula is applied, and PassEff beside it is an
    ''' unrelated stored value that is likewise never derived.
    ''' </summary>
    Public Property PassRating() As Single
        Get
            Return mPassRating
        End Get
        Set(ByVal value As Single)
            mPassRating = value
        End Set
    End Property

    Public Property PassEff() As Single
        Get
            Return mPassEff
        End Get
        Set(ByVal value As Single)
            mPassEff = value
        End Set
    End Property

    Public Property PassTD() As Integer
        Get
            Return mPassTD
        End Get
        Set(ByVal value As Integer)
            mPassTD = value
        End Set
    End Property

    Public Property PassINT() As Integer
        Get
            Return mPassINT
        End Get
        Set(ByVal value As Integer)
            mPassINT = value
        End Set
    End Property

    Public Property PassSck() As Integer
        Get
            Return mPassSck
        End Get
        Set(ByVal value As Integer)
            mPassSck = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of PassSck and PassYds; assigning either of those does not change this value,
    ''' and no sign is enforced.
    ''' </summary>
    Public Property PassYL() As Integer
        Get
            Return mPassYL
        End Get
        Set(ByVal value As Integer)
            mPassYL = value
        End Set
    End Property

    Public Property PassLong() As Integer
        Get
            Return mPassLong
        End Get
        Set(ByVal value As Integer)
            mPassLong = value
        End Set
    End Property

    Public Property PassFD() As Integer
        Get
            Return mPassFD
        End Get
        Set(ByVal value As Integer)
            mPassFD = value
        End Set
    End Property

    Public Property PassPAT() As Integer
        Get
            Return mPassPAT
        End Get
        Set(ByVal value As Integer)
            mPassPAT = value
        End Set
    End Property

    Public Property RushYds() As Integer
        Get
            Return mRushYds
        End Get
        Set(ByVal value As Integer)
            mRushYds = value
        End Set
    End Property

    Public Property RushAtt() As Integer
        Get
            Return mRushAtt
        End Get
        Set(ByVal value As Integer)
            mRushAtt = value
        End Set
    End Property

    ''' <summary>
    ''' Stored, not computed as RushYds divided by G; it and RushYPA beside it keep their values
    ''' when the underlying counts change.
    ''' </summary>
    Public Property RushYPG() As Single
        Get
            Return mRushYPG
        End Get
        Set(ByVal value As Single)
            mRushYPG = value
        End Set
    End Property

    Public Property RushYPA() As Single
        Get
            Return mRushYPA
        End Get
        Set(ByVal value As Single)
            mRushYPA = value
        End Set
    End Property

    Public Property RushTD() As Integer
        Get
            Return mRushTD
        End Get
        Set(ByVal value As Integer)
            mRushTD = value
        End Set
    End Property

    Public Property RushLong() As Integer
        Get
            Return mRushLong
        End Get
        Set(ByVal value As Integer)
            mRushLong = value
        End Set
    End Property

    Public Property RushFD() As Integer
        Get
            Return mRushFD
        End Get
        Set(ByVal value As Integer)
            mRushFD = value
        End Set
    End Property

    Public Property RushPAT() As Integer
        Get
            Return mRushPAT
        End Get
        Set(ByVal value As Integer)
            mRushPAT = value
        End Set
    End Property

    Public Property RushFum() As Integer
        Get
            Return mRushFum
        End Get
        Set(ByVal value As Integer)
            mRushFum = value
        End Set
    End Property

    ''' <summary>
    ''' Kept separately from RushFum with no check between them, so a row can hold more lost than
    ''' RushFum without any error.
    ''' </summary>
    Public Property RushLost() As Integer
        Get
            Return mRushLost
        End Get
        Set(ByVal value As Integer)
            mRushLost = value
        End Set
    End Property

    Public Property RecRec() As Integer
        Get
            Return mRecRec
        End Get
        Set(ByVal value As Integer)
            mRecRec = value
        End Set
    End Property

    Public Property RecYds() As Integer
        Get
            Return mRecYds
        End Get
        Set(ByVal value As Integer)
            mRecYds = value
        End Set
    End Property

    ''' <summary>
    ''' Stored rather than derived: RecRec = 5 with RecYds = 60 does not make this 12 unless a
    ''' caller assigns it.
    ''' </summary>
    Public Property RecYPC() As Single
        Get
            Return mRecYPC
        End Get
        Set(ByVal value As Single)
            mRecYPC = value
        End Set
    End Property

    ''' <summary>
    ''' Not tied to G or RecYds; it changes only through its own setter.
    ''' </summary>
    Public Property RecYPG() As Single
        Get
            Return mRecYPG
        End Get
        Set(ByVal value As Single)
            mRecYPG = value
        End Set
    End Property

    Public Property RecLong() As Integer
        Get
            Return mRecLong
        End Get
        Set(ByVal value As Integer)
            mRecLong = value
        End Set
    End Property

    Public Property RecYAC() As Integer
        Get
            Return mRecYAC
        End Get
        Set(ByVal value As Integer)
            mRecYAC = value
        End Set
    End Property

    Public Property RecTD() As Integer
        Get
            Return mRecTD
        End Get
        Set(ByVal value As Integer)
            mRecTD = value
        End Set
    End Property

    Public Property RecDrops() As Integer
        Get
            Return mRecDrops
        End Get
        Set(ByVal value As Integer)
            mRecDrops = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from RecRec and RecDrops; nothing here checks that receptions plus drops fit within
    ''' this count.
    ''' </summary>
    Public Property RecAtt() As Integer
        Get
            Return mRecAtt
        End Get
        Set(ByVal value As Integer)
            mRecAtt = value
        End Set
    End Property

    Public Property RecFD() As Integer
        Get
            Return mRecFD
        End Get
        Set(ByVal value As Integer)
            mRecFD = value
        End Set
    End Property

    Public Property RecPAT() As Integer
        Get
            Return mRecPAT
        End Get
        Set(ByVal value As Integer)
            mRecPAT = value
        End Set
    End Property

    Public Property DefSolo() As Integer
        Get
            Return mDefSolo
        End Get
        Set(ByVal value As Integer)
            mDefSolo = value
        End Set
    End Property

    Public Property DefAst() As Integer
        Get
            Return mDefAst
        End Get
        Set(ByVal value As Integer)
            mDefAst = value
        End Set
    End Property

    ''' <summary>
    ''' Not computed from DefSolo and DefAst: with 3 solo and 2 assisted this still returns its own
    ''' last assigned value, so callers must keep the three consistent themselves.
    ''' </summary>
    Public Property DefTkl() As Integer
        Get
            Return mDefTkl
        End Get
        Set(ByVal value As Integer)
            mDefTkl = value
        End Set
    End Property

    ''' <summary>
    ''' Single rather than Integer, so fractional values such as 0.5 pass through unchanged, which
    ''' differs from every other defensive count here.
    ''' </summary>
    Public Property DefSack() As Single
        Get
            Return mDefSack
        End Get
        Set(ByVal value As Single)
            mDefSack = value
        End Set
    End Property

    Public Property DefTFL() As Integer
        Get
            Return mDefTFL
        End Get
        Set(ByVal value As Integer)
            mDefTFL = value
        End Set
    End Property

    ''' <summary>
    ''' DefInt, DefIntYds and DefIntTD are stored separately; none limits the others, so a touchdown
    ''' count can exceed the interception count.
    ''' </summary>
    Public Property DefInt() As Integer
        Get
            Return mDefInt
        End Get
        Set(ByVal value As Integer)
            mDefInt = value
        End Set
    End Property

    Public Property DefIntYds() As Integer
        Get
            Return mDefIntYds
        End Get
        Set(ByVal value As Integer)
            mDefIntYds = value
        End Set
    End Property

    Public Property DefIntTD() As Integer
        Get
            Return mDefIntTD
        End Get
        Set(ByVal value As Integer)
            mDefIntTD = value
        End Set
    End Property

    Public Property DefFF() As Integer
        Get
            Return mDefFF
        End Get
        Set(ByVal value As Integer)
            mDefFF = value
        End Set
    End Property

    Public Property DefFR() As Integer
        Get
            Return mDefFR
        End Get
        Set(ByVal value As Integer)
            mDefFR = value
        End Set
    End Property

    Public Property DefFRY() As Integer
        Get
            Return mDefFRY
        End Get
        Set(ByVal value As Integer)
            mDefFRY = value
        End Set
    End Property

    Public Property DefFRTD() As Integer
        Get
            Return mDefFRTD
        End Get
        Set(ByVal value As Integer)
            mDefFRTD = value
        End Set
    End Property

    Public Property DefPen() As Integer
        Get
            Return mDefPen
        End Get
        Set(ByVal value As Integer)
            mDefPen = value
        End Set
    End Property

    Public Property DefPenYds() As Integer
        Get
            Return mDefPenYds
        End Get
        Set(ByVal value As Integer)
            mDefPenYds = value
        End Set
    End Property

    Public Property STKR() As Integer
        Get
            Return mSTKR
        End Get
        Set(ByVal value As Integer)
            mSTKR = value
        End Set
    End Property

    Public Property STKRYds() As Integer
        Get
            Return mSTKRYds
        End Get
        Set(ByVal value As Integer)
            mSTKRYds = value
        End Set
    End Property

    ''' <summary>
    ''' Not calculated from STKRYds and STKR: 3 returns for 75 yards does not make this 25 until a
    ''' caller assigns it.
    ''' </summary>
    Public Property STKRAvg() As Single
        Get
            Return mSTKRAvg
        End Get
        Set(ByVal value As Single)
            mSTKRAvg = value
        End Set
    End Property

    Public Property STKRLong() As Integer
        Get
            Return mSTKRLong
        End Get
        Set(ByVal value As Integer)
            mSTKRLong = value
        End Set
    End Property

    Public Property STPR() As Integer
        Get
            Return mSTPR
        End Get
        Set(ByVal value As Integer)
            mSTPR = value
        End Set
    End Property

    Public Property STPRYds() As Integer
        Get
            Return mSTPRYds
        End Get
        Set(ByVal value As Integer)
            mSTPRYds = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; STPR of zero causes no division here because nothing divides STPRYds by it.
    ''' </summary>
    Public Property STPRAvg() As Single
        Get
            Return mSTPRAvg
        End Get
        Set(ByVal value As Single)
            mSTPRAvg = value
        End Set
    End Property

    Public Property STPRFC() As Integer
        Get
            Return mSTPRFC
        End Get
        Set(ByVal value As Integer)
            mSTPRFC = value
        End Set
    End Property

    Public Property STPRLong() As Integer
        Get
            Return mSTPRLong
        End Get
        Set(ByVal value As Integer)
            mSTPRLong = value
        End Set
    End Property

    ''' <summary>
    ''' STPunts, STPuntLong, STPuntYds and STPuntI20 are independent counts; no setter checks that
    ''' the long exceeds the average or that STPuntI20 stays within STPunts.
    ''' </summary>
    Public Property STPunts() As Integer
        Get
            Return mSTPunts
        End Get
        Set(ByVal value As Integer)
            mSTPunts = value
        End Set
    End Property

    Public Property STPuntLong() As Integer
        Get
            Return mSTPuntLong
        End Get
        Set(ByVal value As Integer)
            mSTPuntLong = value
        End Set
    End Property

    Public Property STPuntYds() As Integer
        Get
            Return mSTPuntYds
        End Get
        Set(ByVal value As Integer)
            mSTPuntYds = value
        End Set
    End Property

    Public Property STPuntI20() As Integer
        Get
            Return mSTPuntI20
        End Get
        Set(ByVal value As Integer)
            mSTPuntI20 = value
        End Set
    End Property

    ''' <summary>
    ''' Stored, not derived from STPuntYds and STPunts; it keeps its value when either changes.
    ''' </summary>
    Public Property STPuntAvg() As Single
        Get
            Return mSTPuntAvg
        End Get
        Set(ByVal value As Single)
            mSTPuntAvg = value
        End Set
    End Property

    Public Property STPen() As Integer
        Get
            Return mSTPen
        End Get
        Set(ByVal value As Integer)
            mSTPen = value
        End Set
    End Property

    Public Property STPenYds() As Integer
        Get
            Return mSTPenYds
        End Get
        Set(ByVal value As Integer)
            mSTPenYds = value
        End Set
    End Property

    Public Property STFGB() As Integer
        Get
            Return mSTFGB
        End Get
        Set(ByVal value As Integer)
            mSTFGB = value
        End Set
    End Property

    Public Property STBK() As Integer
        Get
            Return mSTBK
        End Get
        Set(ByVal value As Integer)
            mSTBK = value
        End Set
    End Property

    ''' <summary>
    ''' STFGA and STFGM are stored without comparison, so made can exceed attempted, and STFGPct
    ''' does not follow either of them.
    ''' </summary>
    Public Property STFGA() As Integer
        Get
            Return mSTFGA
        End Get
        Set(ByVal value As Integer)
            mSTFGA = value
        End Set
    End Property

    Public Property STFGM() As Integer
        Get
            Return mSTFGM
        End Get
        Set(ByVal value As Integer)
            mSTFGM = value
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as assigned: setting STFGM = 3 and STFGA = 4 leaves this unchanged until a
    ''' caller assigns it, whether as 75 or 0.75.
    ''' </summary>
    Public Property STFGPct() As Single
        Get
            Return mSTFGPct
        End Get
        Set(ByVal value As Single)
            mSTFGPct = value
        End Set
    End Property

    Public Property STFGLong() As Integer
        Get
            Return mSTFGLong
        End Get
        Set(ByVal value As Integer)
            mSTFGLong = value
        End Set
    End Property

    ''' <summary>
    ''' Attempt count kept beside STPAT with no check that made stays at or below attempted.
    ''' </summary>
    Public Property STPATAtt() As Integer
        Get
            Return mSTPATAtt
        End Get
        Set(ByVal value As Integer)
            mSTPATAtt = value
        End Set
    End Property

    ''' <summary>
    ''' Changes only through this setter; assigning STPATAtt does not adjust it.
    ''' </summary>
    Public Property STPAT() As Integer
        Get
            Return mSTPAT
        End Get
        Set(ByVal value As Integer)
            mSTPAT = value
        End Set
    End Property

    Public Property STKO() As Integer
        Get
            Return mSTKO
        End Get
        Set(ByVal value As Integer)
            mSTKO = value
        End Set
    End Property

    ''' <summary>
    ''' STKO and STKOYds are plain counts; STKOAvg beside them is never calculated from them.
    ''' </summary>
    Public Property STKOYds() As Integer
        Get
            Return mSTKOYds
        End Get
        Set(ByVal value As Integer)
            mSTKOYds = value
        End Set
    End Property

    ''' <summary>
    ''' The last stored average in the row: 4 kickoffs for 240 yards does not make it 60 unless a
    ''' caller assigns that value, and an unset value reads back as the Single default of zero.
    ''' </summary>
    Public Property STKOAvg() As Single
        Get
            Return mSTKOAvg
        End Get
        Set(ByVal value As Single)
            mSTKOAvg = value
        End Set
    End Property

#End Region

End Class
