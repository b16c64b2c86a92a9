' Loads every coach, sorted by last name and then first name, into one DataSet and hands out Coach
' wrappers around its rows, all sharing the same connection. GetObjects must run before Count,
' Item, Items or DeleteObject, because each of them reads Tables(0). Deleting a coach removes the
' row from the local table, then deletes it from the database through a separately loaded Coach.
Option Strict Off
Imports System.Data
Imports VistaDB.Provider
Public Class Coaches
    Inherits FootballStatManager.AppObjects
#Region "Private Variables"

    Private mConnection As VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataAdapter As VistaDBDataAdapter = Nothing

#End Region

#Region "Constructors"

    Public Sub New()
        ' default constructor
    End Sub

    Public Sub New(ByVal dbConn As VistaDBConnection)
        mConnection = dbConn
        mDataSet = New DataSet()
    End Sub

#End Region

#Region "Public Members"

    Public Overrides ReadOnly Property Count() As Integer
        Get
            If mDataSet.Tables(0).Rows IsNot Nothing Then
                Return mDataSet.Tables(0).Rows.Count
            End If

            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Replaces the DataSet on each call, so Coach objects handed out earlier keep pointing at rows
    ''' of the old set. Unlike GetCoach, this leaves the connection open.
    ''' </summary>
    Public Overrides Sub GetObjects()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataSet = New DataSet()
        mDataAdapter = New VistaDBDataAdapter("Select * From Coaches order by co_lastname, co_firstname", mConnection)
        mDataAdapter.Fill(mDataSet)
    End Sub

    ''' <summary>
    ''' Valid indexes run up to Count-1. With 3 rows, i=2 returns a wrapper and i=3 returns Nothing.
    ''' Each call builds a new Coach over the same shared row.
    ''' </summary>
    Public ReadOnly Overrides Property Item(ByVal i As Integer) As AppObject
        Get
            If mDataSet.Tables(0).Rows.Count - 1 >= i Then
                Return New Coach(mDataSet.Tables(0).Rows(i), mConnection)
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Rows.Remove drops the row outright, leaving no pending Deleted change. Exit For is required
    ''' because the loop cannot continue after the collection it is walking has changed.
    ''' </summary>
    Public Overrides Sub DeleteObject(ByVal id As Integer)
        For Each dr As DataRow In mDataSet.Tables(0).Rows
            If dr("co_id") = id Then
                mDataSet.Tables(0).Rows.Remove(dr)
                Exit For
            End If
        Next
        ' The Coach loads its own copy by id, so the database row is deleted even if it was not in
        ' the local table.
        Dim coach As New Coach(id, mConnection)
        coach.Delete()
    End Sub

    Public Overrides ReadOnly Property Items() As System.Collections.ArrayList
        Get
            ' Returns Nothing, not an empty list, when no coaches are loaded, so callers must
            ' check for Nothing.
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim arrlist As New ArrayList
                Dim i As Integer
                For i = 0 To mDataSet.Tables(0).Rows.Count - 1
                    arrlist.Add(New Coach(mDataSet.Tables(0).Rows(i), mConnection))
                Next
                Return arrlist
            End If
            Return Nothing
        End Get
    End Property

#End Region
End Class
