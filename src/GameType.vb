''' <summary>
''' Wraps one row of the GameTypes table. GetGameType loads it by id, NewGameType creates a detached
''' row with the table's columns, or the list passes in a row it already holds. Setters change only
''' the DataRow. Update inserts the row when gt_id is null and otherwise updates it, and Delete
''' marks it deleted. Each sends this single row through an adapter given commands by a command
''' builder.
''' </summary>
Public Class GameType
    Inherits AppObject

    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Public Sub New()

        MyBase.New()
    End Sub

    ''' <summary>
    ''' Row stays Nothing until GetGameType or NewGameType runs.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)

        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing

    End Sub

    Public Sub New(ByVal GameTypeID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)

        mConnection = Conn
        mDataSet = New DataSet()
        GetGameType(GameTypeID)

    End Sub

    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)

        mConnection = conn
        mDataRow = dRow
    End Sub

    ''' <summary>
    ''' Tables(0) is the table filled here, because this object's DataSet starts empty; Rows(0)
    ''' throws when no row has this id.
    ''' </summary>
    Public Sub GetGameType(ByVal GameTypeID As Integer)

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()

        End If

        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from GameTypes where gt_id = " & GameTypeID, mConnection)
        mDataAdapter.Fill(mDataSet, "GameTypes")
        mDataRow = mDataSet.Tables(0).Rows(0)

        mConnection.Close()

    End Sub

    Public Sub NewGameType()

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' This fill gives Tables(0) the table's columns so NewRow can build a matching row.
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "GameTypes")

        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()

    End Sub

    Public Overrides Sub Update()

        ' Null gt_id means the row came from NewGameType, so it is added to the table and saved as
        ' an insert.
        If IsDBNull(mDataRow("gt_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If

        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
        End If

        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        ' Not read again, but creating it supplies the adapter's insert, update and delete
        ' commands.
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    Public Overrides Sub Delete()

        ' Uses the adapter from GetGameType or NewGameType, or for a row from the list a new one, to
        ' send the delete.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
        End If
        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub


    Public Overrides ReadOnly Property ID() As Integer
        Get
            If (IsDBNull(mDataRow("gt_id"))) Then
                Return -1
            Else
                Return mDataRow("gt_id")
            End If

        End Get

    End Property

    Public Property Type() As String
        Get
            Return CheckDBNullString(mDataRow("gt_Type"))
        End Get
        Set(ByVal Value As String)
            mDataRow("gt_Type") = Value
        End Set

    End Property

    Public Property Year() As Integer
        Get
            Return CheckDBNullInt(mDataRow("gt_Year"))
        End Get
        Set(ByVal Value As Integer)
            mDataRow("gt_Year") = Value
        End Set

    End Property

    ''' <summary>
    ''' Empty when CheckDBNullInt gives 0; otherwise the year is returned as text, so 2009 becomes
    ''' "2009".
    ''' </summary>
    Public ReadOnly Property YearString() As String
        Get
            If CheckDBNullInt(mDataRow("gt_Year")) = 0 Then
                Return ""
            Else : Return CheckDBNullInt(mDataRow("gt_Year"))
            End If
        End Get

    End Property


End Class
