''' <summary>
''' Wraps one row of the Stats table, found either by st_id or by the pair of game and player ids,
''' and exposes each column as a typed property that reads and writes that row directly. A row comes
''' from a constructor or from GetStat or NewStat, each of which opens the shared connection, fills
''' the "Stats" table through an adapter kept in a field, and closes the connection again. Property
''' setters only change the in-memory row; nothing reaches the database until Update, which
''' recomputes st_G, adds a new row to the table and has a command builder generate the SQL. Delete
''' marks the row deleted and sends that through the same adapter.
''' </summary>
Public Class Stat
    Inherits AppObject

    ''' <summary>
    ''' Supplied by the caller; the load methods open it only when it is not already open and close
    ''' it after filling.
    ''' </summary>
    Private mConnection As VistaDB.Provider.VistaDBConnection
    ''' <summary>
    ''' Holds the "Stats" table filled by the load methods; code reaches it as Tables(0), which
    ''' works because each loading constructor starts from a fresh DataSet.
    ''' </summary>
    Private mDataSet As DataSet
    ''' <summary>
    ''' The single row that every property reads and writes; it may be detached from any table until
    ''' Update adds it.
    ''' </summary>
    Private mDataRow As DataRow
    ''' <summary>
    ''' Kept from the last load so Update reuses its select statement when generating insert, update
    ''' and delete commands.
    ''' </summary>
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter


#Region "Constructors"

    ''' <summary>
    ''' Leaves every field empty; each property indexes mDataRow, so a row must be supplied before
    ''' any of them is used.
    ''' </summary>
    Public Sub New()
        mConnection = Nothing
        mDataSet = Nothing
        mDataRow = Nothing
    End Sub

    ''' <summary>
    ''' Prepares an empty DataSet but loads nothing; call GetStat or NewStat before reading
    ''' properties.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)
        mConnection = Connection
        mDataSet = New DataSet
        mDataRow = Nothing
    End Sub

    ''' <summary>
    ''' Loads the row whose st_id equals StatID; an id with no matching row makes GetStat throw.
    ''' </summary>
    Public Sub New(ByVal StatID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet
        GetStat(StatID)
    End Sub

    ''' <summary>
    ''' Loads the row for this game and player, or prepares a new unsaved one if none exists.
    ''' </summary>
    Public Sub New(ByVal GameID As Integer, ByVal PlayerID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet
        GetStat(GameID, PlayerID)
    End Sub

    ''' <summary>
    ''' Wraps a row the caller already loaded; no DataSet or adapter is created, so Update builds
    ''' its adapter from the fallback query. The row is expected to carry an st_id already, because
    ''' the branch that adds rows with a null id goes through mDataSet, which stays Nothing here.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

#End Region

    ''' <summary>
    ''' For StatID 12 the query is "Select * from Stats where st_id = 12"; Rows(0) then takes the
    ''' first match, and an empty result makes Rows(0) throw, so callers must pass an existing id.
    ''' </summary>
    Public Sub GetStat(ByVal StatID As Integer)
        ' Another holder may have left the connection open, so it is opened only when needed.
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & StatID, mConnection)
        mDataAdapter.Fill(mDataSet, "Stats")
        mDataRow = mDataSet.Tables(0).Rows(0)
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Finds the row for a game and player pair, creating a detached row when none exists so the
    ''' caller can fill in stats and save with Update.
    ''' </summary>
    Public Sub GetStat(ByVal GameID As Integer, ByVal PlayerID As Integer)

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        ' For GameID 3 and PlayerID 7 the filter reads "st_game_id = 3 and st_player_id = 7".
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_game_id = " & GameID & " and st_player_id = " & PlayerID, mConnection)
        mDataAdapter.Fill(mDataSet, "Stats")
        ' With no match, NewRow gives a row with the table's columns that is not yet added to it,
        ' and its st_id stays null, which is what makes Update add it before saving; for GameID 3
        ' and PlayerID 7 the new row holds only those two ids.
        If mDataSet.Tables(0).Rows.Count = 0 Then
            mDataRow = mDataSet.Tables(0).NewRow
            mDataRow("st_game_id") = GameID
            mDataRow("st_player_id") = PlayerID
        Else
            mDataRow = mDataSet.Tables(0).Rows(0)
        End If

        mConnection.Close()

    End Sub

    ''' <summary>
    ''' Builds a blank row for a new stat: the st_id -1 query fills the table's column layout, and
    ''' NewRow then gives a detached row with a null st_id, which Update will insert.
    ''' </summary>
    Public Sub NewStat()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Stats")
        mDataRow = mDataSet.Tables(0).NewRow
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Derives st_G from the three played flags, 1 if any is true, otherwise 0; with OffPlayed true
    ''' and the others false st_G becomes 1, and with all three false it becomes 0.
    ''' </summary>
    Private Sub SetGameStat()
        If STPlayed OrElse OffPlayed OrElse DefPlayed Then
            mDataRow("st_G") = 1
        Else
            mDataRow("st_G") = 0
        End If
    End Sub

    Public Overrides Sub Update()

        Dim cUpdate As VistaDB.Provider.VistaDBCommandBuilder
        Dim aDataRow(0) As DataRow

        ' Runs first so st_G is recomputed on every save, replacing any value set through G.
        SetGameStat()
        ' A null st_id marks a row that came from NewRow and was never saved; adding it to the
        ' table puts it in the Added state so the adapter issues an INSERT for it.
        If IsDBNull(mDataRow("st_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If
        ' On the DataRow constructor path no load has run, so an adapter is built here from the
        ' st_id -1 query; the command builder needs that select statement to learn the Stats
        ' columns.
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & -1, mConnection)
        End If
        ' Only this one row is sent; other rows already loaded into the table are not written.
        aDataRow(0) = mDataRow

        cUpdate = New VistaDB.Provider.VistaDBCommandBuilder()
        ' OverwriteChanges has the builder write UPDATE and DELETE statements that overwrite the
        ' stored values instead of first checking that every column still holds what was loaded.
        cUpdate.ConflictOption = ConflictOption.OverwriteChanges

        ' The builder derives its statements from this adapter's select command, so the adapter
        ' must be attached before the commands below are requested.
        cUpdate.DataAdapter = mDataAdapter

        'This is required to specify the update, insert, and delete commands

        mDataAdapter.UpdateCommand = cUpdate.GetUpdateCommand
        mDataAdapter.InsertCommand = cUpdate.GetInsertCommand
        mDataAdapter.DeleteCommand = cUpdate.GetDeleteCommand

        ' The row's state picks the command: Added rows are inserted, Modified rows updated; after
        ' success the adapter accepts the row's changes by default, so a later Update with no
        ' edits sends nothing.
        mDataAdapter.Update(aDataRow)
    End Sub

    ''' <summary>
    ''' Marks the row deleted and sends that one deletion to the database through the adapter from
    ''' the last load.
    ''' </summary>
    Public Overrides Sub Delete()
        Dim cDelete As VistaDB.Provider.VistaDBCommandBuilder
        Dim aDataRow(0) As DataRow

        mDataRow.Delete()
        aDataRow(0) = mDataRow

        ' Creating the builder with the adapter attaches it, so the adapter can obtain a DELETE
        ' statement from it when Update runs even though none is assigned here.
        cDelete = New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)

        'This is required to specify the update, insert, and delete commands

        mDataAdapter.Update(aDataRow)
    End Sub

    Public Overrides ReadOnly Property ID() As Integer
        Get
            ' A new row that has not been saved holds null here and CInt fails on it, so read ID
            ' only for loaded rows.
            Return CInt(mDataRow("st_id"))
        End Get
    End Property

    Public Property GameID() As Integer
        Get
            ' Returns -1 instead of failing when the game id is null, so a blank row from NewStat
            ' reads as -1.
            If IsDBNull(mDataRow("st_Game_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("st_game_id"))
            End If
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_Game_id") = value
        End Set
    End Property

    ''' <summary>
    ''' Update overwrites this column from the played flags through SetGameStat, so a value set here
    ''' lasts only until the next save.
    ''' </summary>
    Public Property G() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_G"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_G") = value
        End Set
    End Property

    Public Property PlayerID() As Integer
        Get
            ' Same null handling as GameID: -1 while the player id is unset.
            If IsDBNull(mDataRow("st_Player_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("st_player_id"))
            End If
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_Player_id") = value
        End Set
    End Property

    ''' <summary>
    ''' The integer properties from here on follow one pattern: the getter passes the raw column
    ''' value, which may be DBNull, to CheckDBNullInt, and the setter only edits the in-memory row
    ''' until Update.
    ''' </summary>
    Public Property Pen() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_Pen"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_Pen") = value
        End Set
    End Property

    Public Property PenYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PenYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PenYds") = value
        End Set
    End Property

    Public Property PassAtt() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassAtt"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassAtt") = value
        End Set
    End Property

    Public Property PassComp() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassComp"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassComp") = value
        End Set
    End Property

    Public Property PassYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassYds") = value
        End Set
    End Property

    Public Property PassTD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassTD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassTD") = value
        End Set
    End Property

    Public Property PassINT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassINT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassINT") = value
        End Set
    End Property

    Public Property PassSck() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassSck"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassSck") = value
        End Set
    End Property

    Public Property PassYL() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassYL"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassYL") = value
        End Set
    End Property

    Public Property PassLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassLong") = value
        End Set
    End Property

    Public Property PassFD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassFD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassFD") = value
        End Set
    End Property

    Public Property PassPAT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PassPAT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PassPAT") = value
        End Set
    End Property

    ''' <summary>
    ''' Properties from here through RushLost map the st_Rush columns one to one.
    ''' </summary>
    Public Property RushYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushYds") = value
        End Set
    End Property

    Public Property RushAtt() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushAtt"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushAtt") = value
        End Set
    End Property

    Public Property RushTD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushTD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushTD") = value
        End Set
    End Property


    Public Property RushLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushLong") = value
        End Set
    End Property

    Public Property RushFD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushFD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushFD") = value
        End Set
    End Property

    Public Property RushPAT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushPAT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushPAT") = value
        End Set
    End Property

    Public Property RushFum() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushFum"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushFum") = value
        End Set
    End Property

    Public Property RushLost() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RushLost"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RushLost") = value
        End Set
    End Property

    ''' <summary>
    ''' Properties from here through RecPAT map the st_Rec columns one to one.
    ''' </summary>
    Public Property RecRec() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecRec"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecRec") = value
        End Set
    End Property

    Public Property RecYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecYds") = value
        End Set
    End Property

    Public Property RecLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecLong") = value
        End Set
    End Property

    Public Property RecYAC() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecYAC"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecYAC") = value
        End Set
    End Property

    Public Property RecTD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecTD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecTD") = value
        End Set
    End Property


    Public Property RecDrops() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecDrops"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecDrops") = value
        End Set
    End Property


    Public Property RecAtt() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecAtt"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecAtt") = value
        End Set
    End Property

    Public Property RecFD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecFD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecFD") = value
        End Set
    End Property

    Public Property RecPAT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RecPAT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RecPAT") = value
        End Set
    End Property

    ''' <summary>
    ''' Properties from here through DefPenYds map the st_Def columns; only DefSack differs in type.
    ''' </summary>
    Public Property DefSolo() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefSolo"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefSolo") = value
        End Set
    End Property

    Public Property DefAst() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefAst"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefAst") = value
        End Set
    End Property

    ''' <summary>
    ''' The only Single statistic, read through CheckDBNullSingle, so fractional values such as 1.5
    ''' pass through the property without rounding.
    ''' </summary>
    Public Property DefSack() As Single
        Get
            Return CheckDBNullSingle(mDataRow("st_DefSack"))
        End Get
        Set(ByVal value As Single)
            mDataRow("st_DefSack") = value
        End Set
    End Property


    Public Property DefTFL() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefTFL"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefTFL") = value
        End Set
    End Property


    Public Property DefInt() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefInt"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefInt") = value
        End Set
    End Property

    Public Property DefIntYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefIntYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefIntYds") = value
        End Set
    End Property

    Public Property DefIntTD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefIntTD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefIntTD") = value
        End Set
    End Property

    Public Property DefFF() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefFF"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefFF") = value
        End Set
    End Property

    Public Property DefFR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefFR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefFR") = value
        End Set
    End Property

    Public Property DefFRY() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefFRY"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefFRY") = value
        End Set
    End Property

    Public Property DefFRTD() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefFRTD"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefFRTD") = value
        End Set
    End Property

    Public Property DefPen() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefPen"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefPen") = value
        End Set
    End Property

    Public Property DefPenYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_DefPenYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_DefPenYds") = value
        End Set
    End Property

    ''' <summary>
    ''' Properties from here to the end map the st_ST columns, with the three played flags in the
    ''' middle.
    ''' </summary>
    Public Property STKR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STKR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STKR") = value
        End Set
    End Property

    Public Property STKRYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STKRYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STKRYds") = value
        End Set
    End Property

    Public Property STKRLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STKRLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STKRLong") = value
        End Set
    End Property

    Public Property STPR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPR") = value
        End Set
    End Property

    Public Property STPRYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPRYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPRYds") = value
        End Set
    End Property

    Public Property STPRFC() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPRFC"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPRFC") = value
        End Set
    End Property

    Public Property STPRLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPRLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPRLong") = value
        End Set
    End Property

    Public Property STPunts() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPunts"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPunts") = value
        End Set
    End Property

    Public Property STPuntLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPuntLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPuntLong") = value
        End Set
    End Property

    Public Property STPuntYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPuntYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPuntYds") = value
        End Set
    End Property

    Public Property STPuntI20() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPuntI20"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPuntI20") = value
        End Set
    End Property

    Public Property STPen() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPen"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPen") = value
        End Set
    End Property

    Public Property STPenYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPenYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPenYds") = value
        End Set
    End Property

    ''' <summary>
    ''' The property name and column name differ here: STFGBlk reads and writes st_STFGB.
    ''' </summary>
    Public Property STFGBlk() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STFGB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STFGB") = value
        End Set
    End Property

    Public Property STBK() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STBK"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STBK") = value
        End Set
    End Property

    Public Property STFGA() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STFGA"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STFGA") = value
        End Set
    End Property

    Public Property STFGM() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STFGM"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STFGM") = value
        End Set
    End Property

    Public Property STFGLong() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STFGLong"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STFGLong") = value
        End Set
    End Property

    Public Property STPATAtt() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPATAtt"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPATAtt") = value
        End Set
    End Property

    Public Property STPAT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STPAT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STPAT") = value
        End Set
    End Property

    ''' <summary>
    ''' This flag and the two after it feed SetGameStat; setting any of them to True makes the next
    ''' Update store 1 in st_G.
    ''' </summary>
    Public Property STPlayed() As Boolean
        Get
            Return CheckDBNullBool(mDataRow("st_STPlayed"))
        End Get
        Set(ByVal value As Boolean)
            mDataRow("st_STPlayed") = value
        End Set
    End Property

    Public Property OffPlayed() As Boolean
        Get
            Return CheckDBNullBool(mDataRow("st_OffPlayed"))
        End Get
        Set(ByVal value As Boolean)
            mDataRow("st_OffPlayed") = value
        End Set
    End Property

    Public Property DefPlayed() As Boolean
        Get
            Return CheckDBNullBool(mDataRow("st_DefPlayed"))
        End Get
        Set(ByVal value As Boolean)
            mDataRow("st_DefPlayed") = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other integer columns, this one and STKOYds have no part in the st_G calculation.
    ''' </summary>
    Public Property STKO() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STKO"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STKO") = value
        End Set
    End Property

    Public Property STKOYds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_STKOYds"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_STKOYds") = value
        End Set
    End Property

End Class
