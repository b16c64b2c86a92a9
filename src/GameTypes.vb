''' <summary>
''' Holds all GameTypes rows, ordered by year and then by type, in one DataSet and wraps them as
''' GameType objects sharing the rows and connection. GetObjects fills Tables(0), which Count, Item,
''' Items and DeleteObject then read, so it must be called first.
''' </summary>
Public Class GameTypes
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

        If mConnection IsNot Nothing AndAlso mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' Replacing the DataSet on each load discards rows from an earlier call; the unnamed fill
        ' lands in Tables(0).
        mDataSet = New DataSet()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * From GameTypes order by gt_year, gt_type", mConnection)
        mDataAdapter.Fill(mDataSet)

    End Sub

    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            ' Indexes past the last row give Nothing: with 2 rows, i = 2 fails 1 >= 2.
            If (mDataSet.Tables(0).Rows.Count - 1 >= i) Then
                Return New GameType(mDataSet.Tables(0).Rows(i), mConnection)
            Else
                Return Nothing
            End If
        End Get

    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)

        Dim rowdb As DataRow
        ' Stops at the first match, since Remove inside a running For Each would break the
        ' enumeration; an id not in the list leaves it unchanged.
        For Each rowdb In mDataSet.Tables(0).Rows
            If rowdb("gt_id") = id Then
                mDataSet.Tables(0).Rows.Remove(rowdb)
                Exit For
            End If
        Next

        ' The database delete is done by a GameType freshly loaded by id, as the removed row is
        ' detached rather than marked deleted.
        Dim objGameType As GameType = New GameType(id, mConnection)

        objGameType.Delete()

    End Sub

    Public Overrides ReadOnly Property Items() As ArrayList
        Get
            ' An empty result gives Nothing rather than an empty ArrayList.
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim fromList As New ArrayList()
                For CounterValue As Integer = 0 To mDataSet.Tables(0).Rows.Count - 1
                    fromList.Add(New GameType(mDataSet.Tables(0).Rows(CounterValue), mConnection))
                Next CounterValue
                Return fromList
            Else : Return Nothing

            End If

        End Get
    End Property


End Class
