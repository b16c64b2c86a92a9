''' <summary>
''' Loads the Practices table through a VistaDB data adapter into an in-memory DataSet and hands out
''' its rows as Practice objects that share the same connection. GetObjects must run before Count,
''' Item, Items or DeleteObject, because the DataSet made by the constructor has no tables until it
''' is filled. Rows are ordered by pr_date and then pr_time, and the indexes used by Item follow
''' that order.
''' </summary>
Public Class Practices
    Inherits AppObjects


    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Sub New()

    End Sub

    Public Sub New(ByVal dbConn As VistaDB.Provider.VistaDBConnection)
        mConnection = dbConn
        mDataSet = New DataSet
    End Sub

#Region "Properties"

    Public Overrides ReadOnly Property Count() As Integer
        Get
            If (mDataSet.Tables(0).Rows Is Nothing = False) Then
                Return mDataSet.Tables(0).Rows.Count
            End If
            Return 0
        End Get
    End Property

#End Region
    Public Overrides Sub GetObjects()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataSet = New DataSet
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * From Practices order by pr_date, pr_time", mConnection)
        mDataAdapter.Fill(mDataSet)
    End Sub
    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            ' An index past the last row returns Nothing instead of throwing; for example, with 3
            ' rows, i = 3 gives Nothing.
            If mDataSet.Tables(0).Rows.Count - 1 < i Then
                Return Nothing
            End If
            Return New FootballStatManager.Practice(mDataSet.Tables(0).Rows(i), mConnection)
        End Get
    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)
        ' The row is first removed from the cached table so that Count and Items reflect the
        ' deletion. A Practice built from the id then performs the delete in the database.
        For Each r As System.Data.DataRow In mDataSet.Tables(0).Rows
            If r.Item("pr_id") = id Then
                mDataSet.Tables(0).Rows.Remove(r)
                Exit For
            End If
        Next
        Dim deletedPractice As Practice = New Practice(id, mConnection)
        deletedPractice.Delete()
    End Sub
    Public Overrides ReadOnly Property Items() As System.Collections.ArrayList
        Get
            If (mDataSet.Tables(0).Rows.Count() > 0) Then
                Dim gList As ArrayList = New ArrayList()
                Dim i As Integer
                For i = 0 To mDataSet.Tables(0).Rows.Count - 1
                    gList.Add(New Practice(mDataSet.Tables(0).Rows(i), mConnection))
                Next
                Return gList
            End If
            ' With no rows, this returns Nothing rather than an empty list, so callers must check
            ' before iterating.
            Return Nothing
        End Get
    End Property
End Class
