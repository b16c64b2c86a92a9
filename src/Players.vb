' Loads all players, sorted by last name and then first name, into one table and wraps rows as
' Player objects on request. Item and Items hand each Player the cached DataRow itself, so edits
' through it change the list's row. DeleteObject drops the cached row and then deletes the player
' through a Player loaded by id. GetObjects must run before Count, Item, Items or DeleteObject.
Imports System.Collections.Generic
Imports VistaDB.Provider

Public Class Players : Inherits AppObjects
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
        ' A fresh DataSet avoids appending to the old rows. Fill with no table name creates a
        ' table that is read here only as Tables(0).
        mDataSet = New DataSet()
        mDataAdapter = New VistaDBDataAdapter("Select * From Players order by pl_lastname, pl_firstname", mConnection)
        mDataAdapter.Fill(mDataSet)
    End Sub

    Default Public Overrides ReadOnly Property Item(ByVal i As Integer) As AppObject
        Get
            If (mDataSet.Tables(0).Rows.Count - 1) >= i Then Return New Player(mDataSet.Tables(0).Rows(i), mConnection) Else Return Nothing
        End Get
    End Property

    Public Overrides Sub DeleteObject(ByVal id As Integer)
        For Each dRow As DataRow In mDataSet.Tables(0).Rows
            If dRow("pl_id") = id Then
                mDataSet.Tables(0).Rows.Remove(dRow)
                Exit For
            End If
        Next
        ' A separate Player loaded by id performs the database delete of the player's stats and
        ' row.
        Dim p As New Player(id, mConnection)
        p.Delete()
    End Sub

    Public Overrides ReadOnly Property Items() As System.Collections.ArrayList
        Get
            ' With no rows this returns Nothing rather than an empty list.
            If mDataSet.Tables(0).Rows.Count > 0 Then
                Dim myArray As New ArrayList()
                For i As Integer = 0 To mDataSet.Tables(0).Rows.Count - 1
                    myArray.Add(New Player(mDataSet.Tables(0).Rows(i), mConnection))
                Next
                Return myArray
            End If
            Return Nothing
        End Get
    End Property

    Public Overrides ReadOnly Property DeleteWarningString() As String
        Get
            Return "Deleting this player will also delete any stats and lineup information for the player.  Are you sure you want to proceed?"
        End Get
    End Property

End Class
