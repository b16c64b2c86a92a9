''' <summary>
''' Loads all Opponents rows, sorted by team name, into one DataSet and exposes them as Opponent
''' objects built on those same rows. GetObjects has to run first, as Count, Item, Items and
''' DeleteObject all read the Tables(0) it fills. DeleteObject drops the cached row and deletes the
''' record through an Opponent loaded by id.
''' </summary>
Public Class Opponents
    Inherits AppObjects

    Dim mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal dbConn As VistaDB.Provider.VistaDBConnection)
        mConnection = dbConn
        mDataSet = New DataSet()

    End Sub

    Public Overrides ReadOnly Property Count() As Integer
        Get
            If mDataSet.Tables(0).Rows IsNot Nothing Then
                Return mDataSet.Tables(0).Rows.Count
            Else : Return 0
            End If

        End Get

    End Property

    Public Overrides Sub GetObjects()

        ' The connection is opened only when one was given and it is not already open.
        If mConnection IsNot Nothing AndAlso mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        mDataSet = New DataSet()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * From Opponents order by op_teamname", mConnection)
        mDataAdapter.Fill(mDataSet)

    End Sub

    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            ' An i equal to Count or more gives Nothing; for 4 rows, i = 4 fails 3 >= 4.
            If (mDataSet.Tables(0).Rows.Count - 1 >= i) Then
                Return New Opponent(mDataSet.Tables(0).Rows(i), mConnection)
            Else
                Return Nothing
            End If
        End Get

    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)

        Dim rowdb As DataRow
        ' Exit For is needed because removing from the rows during the For Each would break the
        ' loop's enumeration.
        For Each rowdb In mDataSet.Tables(0).Rows
            If rowdb("op_id") = id Then
                mDataSet.Tables(0).Rows.Remove(rowdb)
                Exit For
            End If
        Next

        Dim objOpponent As Opponent = New Opponent(id, mConnection)

        objOpponent.Delete()

    End Sub

    Public Overrides ReadOnly Property Items() As ArrayList
        Get
            ' No rows gives Nothing instead of an empty list.
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim fromList As New ArrayList()
                For CounterValue As Integer = 0 To mDataSet.Tables(0).Rows.Count - 1
                    fromList.Add(New Opponent(mDataSet.Tables(0).Rows(CounterValue), mConnection))
                Next CounterValue
                Return fromList
            Else : Return Nothing

            End If

        End Get
    End Property


End Class
