' Loads every game into one DataSet as two tables filled in the same order: the raw Games rows,
' and a GamesInfo table with each game's opponent team name and field name. Item and Items pair
' row i of both tables to build a Game. GetObjects must run before Count, Item, Items or
' DeleteObject, because the constructor's DataSet has no tables.
Imports VistaDB.Provider
Public Class Games : Inherits AppObjects
    Private mConnection As VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataAdapter As VistaDBDataAdapter = Nothing

    Public Sub New()

    End Sub

    Public Sub New(ByVal dbConn As VistaDBConnection)
        mConnection = dbConn
        mDataSet = New DataSet()
    End Sub

    Public Overrides ReadOnly Property Count() As Integer
        Get
            If Not mDataSet.Tables(0).Rows Is Nothing Then
                Return mDataSet.Tables(0).Rows.Count
            Else
                Return 0
            End If
        End Get
    End Property

    Public Overrides Sub GetObjects()
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        ' A new DataSet on each call keeps a second load from appending duplicate rows to the
        ' previous tables.
        mDataSet = New DataSet()
        mDataAdapter = New VistaDBDataAdapter("Select * From Games order by ga_date, ga_time, ga_id;", mConnection)
        ' The RIGHT JOIN and LEFT JOIN keep games that lack an opponent or a field, which get
        ' DBNull names. The ORDER BY matches the Games query and ends in ga_id, so GamesInfo row i
        ' lines up with Games row i.
        Dim infoAdapter As New VistaDBDataAdapter("SELECT Opponents.op_TeamName, Fields.fl_name " & _
                                                   "FROM Opponents RIGHT JOIN Games " & _
                                                   "ON Opponents.op_id = Games.ga_Opponent_id " & _
                                                   "LEFT JOIN Fields ON Fields.fl_id = Games.ga_field_id " & _
                                                   "order by ga_date, ga_time, ga_id;", mConnection)
        mDataAdapter.Fill(mDataSet, "Games")
        infoAdapter.Fill(mDataSet, "GamesInfo")
    End Sub

    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            ' With 3 rows, i = 2 gives 2 >= 2 and builds a Game, while i = 3 gives 2 >= 3 and
            ' returns Nothing.
            If (mDataSet.Tables(0).Rows.Count - 1) >= i Then Return New Game(mDataSet.Tables(0).Rows(i), mDataSet.Tables(1).Rows(i), mConnection) Else Return Nothing
        End Get
    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)
        For Each dRow As DataRow In mDataSet.Tables(0).Rows
            ' Exit For right after Remove leaves the loop before the enumerator moves on over the
            ' changed row collection.
            If dRow("ga_id") = id Then
                mDataSet.Tables(0).Rows.Remove(dRow)
                Exit For
            End If
        Next
        Dim g As New Game(id, mConnection)
        g.Delete()
    End Sub

    Public Overrides ReadOnly Property Items() As System.Collections.ArrayList
        Get
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim myArray As New ArrayList()
                For i As Integer = 0 To mDataSet.Tables(0).Rows.Count - 1
                    myArray.Add(New Game(mDataSet.Tables(0).Rows(i), mDataSet.Tables(1).Rows(i), mConnection))
                Next
                Return myArray
            End If
            Return Nothing
        End Get
    End Property

    Public Overrides ReadOnly Property DeleteWarningString() As String
        Get
            Return "Deleting this game will also delete any stats and lineup information for the game.  Are you sure you want to proceed?"
        End Get
    End Property
End Class
