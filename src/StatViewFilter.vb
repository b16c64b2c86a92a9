''' <summary>
''' Holds the criteria for one statistics view: how rows are grouped, which opponent, location,
''' game, player or season to restrict to, a date range, a sort column and direction, and whether
''' nulls show. Apart from GetStatViewFilterGroupByString, which turns the grouping into a display
''' word, the class only stores these values.
''' </summary>
Public Class StatViewFilter
    Public Enum StatViewFilterGroupBy
        DefaultVal
        ByGame
        BySeason
        ByOpponent
        ByPlayer
        ByLocation
        None
    End Enum

    ''' <summary>
    ''' With no initializer, this starts as DefaultVal, the enum's first member, whose value is 0.
    ''' </summary>
    Private mGroupBy As StatViewFilterGroupBy
    ''' <summary>
    ''' Each ID starts at -1 rather than 0 until a caller assigns one.
    ''' </summary>
    Private mOpponentID As Integer = -1
    Private mLocationID As Integer = -1
    Private mGameID As Integer = -1
    Private mPlayerID As Integer = -1
    Private mSeasonID As Integer = -1
    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, so a bound that has not been set compares
    ''' equal to it.
    ''' </summary>
    Private mBeginDate As Date = Nothing
    Private mEndDate As Date = Nothing

    Private mSortString As String = ""
    ''' <summary>
    ''' Starts False until it is set.
    ''' </summary>
    Private mSortAscending As Boolean

    Sub New()
    End Sub

    Public Function GetStatViewFilterGroupByString() As String
        Select mGroupBy
            Case StatViewFilterGroupBy.ByGame
                Return "Game"
            Case StatViewFilterGroupBy.ByLocation
                Return "Location"
            Case StatViewFilterGroupBy.ByOpponent
                Return "Opponent"
            Case StatViewFilterGroupBy.ByPlayer
                Return "Player"
            Case StatViewFilterGroupBy.BySeason
                Return "Season"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Starts True, unlike SortAscending.
    ''' </summary>
    Private mShowNulls As Boolean = True
    Public Property ShowNulls() As Boolean
        Get
            Return mShowNulls
        End Get
        Set(ByVal nulls As Boolean)
            mShowNulls = nulls
        End Set
    End Property

    Public Property OpponentID() As Integer
        Get
            Return mOpponentID
        End Get
        Set(ByVal oid As Integer)
            mOpponentID = oid
        End Set
    End Property
    Public Property LocationID() As Integer
        Get
            Return mLocationID
        End Get
        Set(ByVal lid As Integer)
            mLocationID = lid
        End Set
    End Property
    Public Property GameID() As Integer
        Get
            Return mGameID
        End Get
        Set(ByVal gid As Integer)
            mGameID = gid
        End Set
    End Property

    Public Property PlayerID() As Integer
        Get
            Return mPlayerID
        End Get
        Set(ByVal pid As Integer)
            mPlayerID = pid
        End Set
    End Property
    Public Property SeasonID() As Integer
        Get
            Return mSeasonID
        End Get
        Set(ByVal sid As Integer)
            mSeasonID = sid
        End Set
    End Property

    Public Property BeginDate() As Date
        Get
            Return mBeginDate
        End Get
        Set(ByVal bdate As Date)
            mBeginDate = bdate
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return mEndDate
        End Get
        Set(ByVal edate As Date)
            mEndDate = edate
        End Set
    End Property

    Public Property GroupBy() As StatViewFilterGroupBy
        Get
            Return mGroupBy
        End Get
        Set(ByVal gb As StatViewFilterGroupBy)
            mGroupBy = gb
        End Set
    End Property

    Public Property SortString() As String
        Get
            Return mSortString
        End Get
        Set(ByVal s As String)
            mSortString = s
        End Set
    End Property

    Public Property SortAscending() As Boolean
        Get
            Return mSortAscending
        End Get
        Set(ByVal sa As Boolean)
            mSortAscending = sa
        End Set
    End Property

End Class
