''' <summary>
''' Loads every row of the Fields table, sorted by name, into one DataSet and hands rows out as
''' Field objects sharing those rows and the connection. GetObjects must run before Count, Item,
''' Items or DeleteObject, which all read Tables(0). Deletion removes the cached row, then deletes
''' the record through a Field loaded by id.
''' </summary>
Public Class Fields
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

        ' A fresh DataSet on each call drops rows from any earlier load, and the unnamed fill puts
        ' the result in Tables(0).
        mDataSet = New DataSet()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * From Fields order by fl_name", mConnection)
        mDataAdapter.Fill(mDataSet)

    End Sub

    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            ' Example: with 3 rows, i = 3 gives 2 >= 3, false, so Nothing is returned.
            If (mDataSet.Tables(0).Rows.Count - 1 >= i) Then
                Return New Field(mDataSet.Tables(0).Rows(i), mConnection)
            Else
                Return Nothing
            End If
        End Get

    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)

        Dim rowdb As DataRow
        ' Exit For right after Remove is needed, because changing the rows while For Each is still
        ' enumerating them would break the loop.
        For Each rowdb In mDataSet.Tables(0).Rows
            If rowdb("fl_id") = id Then
                mDataSet.Tables(0).Rows.Remove(rowdb)
                Exit For
            End If
        Next

        ' Removing the cached row detaches it without marking it deleted, so the database delete
        ' goes through a separate Field loaded by id.
        Dim objField As Field = New Field(id, mConnection)

        objField.Delete()

    End Sub

    Public Overrides ReadOnly Property Items() As ArrayList
        Get
            ' Returns Nothing, not an empty list, when no rows were loaded.
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim fromList As New ArrayList()
                For CounterValue As Integer = 0 To mDataSet.Tables(0).Rows.Count - 1
                    fromList.Add(New Field(mDataSet.Tables(0).Rows(CounterValue), mConnection))
                Next CounterValue
                Return fromList
            Else : Return Nothing

            End If

        End Get
    End Property

End Class
