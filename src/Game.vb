Imports VistaDB.Provider

''' <summary>
''' Wraps one Games row, with the opponent and field names of its GamesInfo row when the game comes
''' from Games. The setters only change the in-memory row; Update writes it.
''' </summary>
Public Class Game : Inherits AppObject

    ''' <summary>
    ''' The connection that GetGame and NewGame open if needed and always close. Delete runs its
    ''' Stats command on this connection.
    ''' </summary>
    Private mConnection As VistaDBConnection = Nothing
    ''' <summary>
    ''' Holds the "Games" table that GetGame or NewGame fills. Update adds an unsaved row to this
    ''' table's first table, so an unsaved game has to come from NewGame.
    ''' </summary>
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    ''' <summary>
    ''' Set only by the row-pair constructor. When it is Nothing, OpponentName and FieldName return
    ''' an empty string.
    ''' </summary>
    Private mInfoRow As DataRow = Nothing
    ''' <summary>
    ''' Built by SelectGame. Update and Delete build one for id -1 when it is missing, because the
    ''' command builder only needs the Games columns, not a row.
    ''' </summary>
    Private mDataAdapter As VistaDBDataAdapter

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The row stays Nothing. NewGame must run before any property is read or set.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDBConnection)
        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing
    End Sub

    ''' <summary>
    ''' Loads the game at once, so the row and adapter are ready before the object is returned.
    ''' </summary>
    Public Sub New(ByVal GameID As Integer, ByVal Conn As VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet()
        GetGame(GameID)
    End Sub

    ''' <summary>
    ''' infoRow is the GamesInfo row that Games pairs with the game row.
    ''' </summary>
    Public Sub New(ByVal gameRow As DataRow, ByVal infoRow As DataRow, ByVal conn As VistaDBConnection)
        ' No dataset or adapter is made here. Update and Delete create the adapter on first use.
        mConnection = conn
        mDataRow = gameRow
        mInfoRow = infoRow
    End Sub

    ''' <summary>
    ''' The id goes in as a parameter. VistaDBCommandBuilder later reads this select to generate the
    ''' insert, update and delete commands for Games.
    ''' </summary>
    Private Function SelectGame(ByVal GameID As Integer) As VistaDBDataAdapter
        Dim cmd As New VistaDBCommand("Select * from Games where ga_id = @id", mConnection)
        cmd.Parameters.AddWithValue("@id", GameID)
        Return New VistaDBDataAdapter(cmd)
    End Function

    Public Sub GetGame(ByVal GameID As Integer)
        ' Opens only when the connection is not already open, but the Close below always runs. A
        ' connection the caller had open is therefore left closed.
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        ' Rows(0) throws if no game has this id.
        mDataAdapter = SelectGame(GameID)
        mDataAdapter.Fill(mDataSet, "Games")
        mDataRow = mDataSet.Tables(0).Rows(0)
        mConnection.Close()
    End Sub

    Public Sub NewGame()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        ' No game has id -1: only the columns are loaded, for NewRow.
        mDataAdapter = SelectGame(-1)
        mDataAdapter.Fill(mDataSet, "Games")
        ' NewRow returns a row that is not yet in the table, with ga_id DBNull. ID reports -1 and
        ' Update inserts it.
        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()
    End Sub

    Public Overrides Sub Update()
        ' The array holds just this row, so adapter.Update writes only this game and not the rest
        ' of the table.
        Dim qRows(0) As DataRow
        ' A DBNull id marks a game never saved; adding it to the table makes the adapter insert it.
        If IsDBNull(mDataRow("ga_id")) Then
            ' Adding the row moves its RowState to Added, which the adapter sends as an INSERT.
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If
        If mDataAdapter Is Nothing Then
            mDataAdapter = SelectGame(-1)
        End If
        qRows(0) = mDataRow
        ' The builder registers with the adapter and supplies the write commands when Update runs.
        ' The variable is not used again.
        Dim dbComm As VistaDBCommandBuilder = New VistaDBCommandBuilder(mDataAdapter)
        ' A loaded row with edited columns is Modified and sent as an UPDATE. An unedited loaded
        ' row sends no command.
        mDataAdapter.Update(qRows)
    End Sub

    ''' <summary>
    ''' The game's stats are deleted with it, as Games.DeleteWarningString tells the user.
    ''' </summary>
    Public Overrides Sub Delete()
        ' Stats rows are removed before the game row. The command uses ID, which is -1 for a game
        ' never saved.
        Dim cmd As New VistaDBCommand("Delete from Stats where st_Game_id = @id", mConnection)
        cmd.Parameters.AddWithValue("@id", ID)
        cmd.ExecuteNonQuery()
        ' Marks the row Deleted. The adapter Update below turns that into a DELETE keyed on the
        ' row's original ga_id.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = SelectGame(-1)
        End If
        Dim qRows(0) As DataRow
        qRows(0) = mDataRow
        Dim dbComm As VistaDBCommandBuilder = New VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(qRows)
    End Sub

    Public Overrides ReadOnly Property ID() As Integer
        Get
            ' Returns -1 for a game not yet saved.
            If IsDBNull(mDataRow("ga_id")) Then
                ' -1 is the same id that SelectGame(-1) uses for a query returning no row.
                Return -1
            Else
                Return CInt(mDataRow("ga_id"))
            End If
        End Get
    End Property

    Public Property GameDate() As Date
        Get
            Return CheckDBNullDate(mDataRow("ga_Date"))
        End Get
        Set(ByVal value As Date)
            ' Setters only change the in-memory row. The database sees the value after Update.
            mDataRow("ga_Date") = value
        End Set
    End Property

    Public Property GameTime() As String
        Get
            Return CheckDBNullString(mDataRow("ga_Time"))
        End Get
        Set(ByVal value As String)
            mDataRow("ga_Time") = value
        End Set
    End Property

    Public Property OpponentID() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Opponent_id"))
        End Get
        Set(ByVal value As Integer)
            ' GameDataView writes 0 here when no opponent is picked, and FieldID and GameTypeID
            ' get the same treatment.
            mDataRow("ga_Opponent_id") = value
        End Set
    End Property

    Public Property FieldID() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Field_id"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Field_id") = value
        End Set
    End Property

    ''' <summary>
    ''' The season: a GameTypes id, as the filter's SeasonID is.
    ''' </summary>
    Public Property GameTypeID() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_GameType_id"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_GameType_id") = value
        End Set
    End Property

    Public Property HomeTeam() As Boolean
        Get
            Return CheckDBNullBool(mDataRow("ga_HomeTeam"))
        End Get
        Set(ByVal value As Boolean)
            mDataRow("ga_HomeTeam") = value
        End Set
    End Property

    ''' <summary>
    ''' From the GamesInfo row; empty for a game loaded by id or with no opponent.
    ''' </summary>
    Public ReadOnly Property OpponentName() As String
        Get
            ' An empty string here means the game was not built from a GamesInfo row. It does not
            ' mean the opponent was looked up and missing.
            If mInfoRow Is Nothing Then Return ""
            Return CheckDBNullString(mInfoRow("op_TeamName"))
        End Get
    End Property

    Public ReadOnly Property FieldName() As String
        Get
            If mInfoRow Is Nothing Then Return ""
            Return CheckDBNullString(mInfoRow("fl_name"))
        End Get
    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("ga_Notes"))
        End Get
        Set(ByVal value As String)
            mDataRow("ga_Notes") = value
        End Set
    End Property

#Region "Scores"
    ''' <summary>
    ''' The Home and Visitor score columns are not set by GameDataView. They change only through
    ''' callers that set these properties.
    ''' </summary>
    Public Property Home1() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Home1"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Home1") = value
        End Set
    End Property

    Public Property Home2() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Home2"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Home2") = value
        End Set
    End Property

    Public Property Home3() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Home3"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Home3") = value
        End Set
    End Property

    Public Property Home4() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Home4"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Home4") = value
        End Set
    End Property

    Public Property HomeOT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_HomeOT"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_HomeOT") = value
        End Set
    End Property

    Public Property Visitor1() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Visitor1"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Visitor1") = value
        End Set
    End Property

    Public Property Visitor2() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Visitor2"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Visitor2") = value
        End Set
    End Property

    Public Property Visitor3() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Visitor3"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Visitor3") = value
        End Set
    End Property

    Public Property Visitor4() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_Visitor4"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("ga_Visitor4") = value
        End Set
    End Property

    Public Property VisitorOT() As Integer
        Get
            Return CheckDBNullInt(mDataRow("ga_VisitorOT"))
        End Get
        Set(ByVal value As Integer)
            ' Each score setter stores its integer as given. The stored value is written only when
            ' Update runs.
            mDataRow("ga_VisitorOT") = value
        End Set
    End Property
#End Region

End Class
