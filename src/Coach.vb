' Wraps one row of the Coaches table and exposes its columns as string properties. The constructor
' chosen decides where the row comes from: it can be looked up by id, taken from a table already
' loaded by Coaches, or created blank by calling NewCoach after the connection-only constructor. A
' row must exist before any property, Update or Delete is used. Update and Delete save only this
' one row, through a data adapter whose SQL commands come from a command builder. Option Strict
' Off allows the implicit Object-to-Integer conversion that ID relies on.
Option Strict Off
Imports VistaDB.Provider
Imports System.Data
Public Class Coach
    Inherits FootballStatManager.AppObject
#Region "Private Fields"

    Private mConnection As VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    ''' <summary>
    ''' Shared by GetCoach, NewCoach, Update and Delete, so commands built in Update or Delete
    ''' follow the select statement that loaded the row.
    ''' </summary>
    Private mDataAdapter As VistaDBDataAdapter

#End Region

#Region "Constructors"

    Public Sub New()
        'default contstructor
    End Sub

    ''' <summary>
    ''' Leaves no row loaded; call NewCoach before touching properties.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDBConnection)
        mConnection = Connection
        mDataSet = New DataSet
        mDataRow = Nothing
    End Sub

    ''' <summary>
    ''' Loads at once, so CoachID must match an existing row, or Rows(0) raises an exception.
    ''' </summary>
    Public Sub New(ByVal CoachID As Integer, ByVal Conn As VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet
        GetCoach(CoachID)
    End Sub

    ''' <summary>
    ''' Creates no DataSet of its own; the row stays owned by the caller's table, and edits show in
    ''' that table too.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Opens the connection only when needed, fills the first table, and keeps its first row. It
    ''' closes the connection afterward whether or not it was open on entry.
    ''' </summary>
    Public Sub GetCoach(ByVal CoachID As Integer)
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & CoachID, mConnection)
        mDataAdapter.Fill(mDataSet, "Coaches")
        mDataRow = mDataSet.Tables(0).Rows(0)
        mConnection.Close()
    End Sub

    Public Sub NewCoach()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        ' No row has co_id -1, so the fill returns zero rows but still gives the table the Coaches
        ' columns. NewRow then gets the right schema.
        mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Coaches")
        ' The row stays detached with co_id DBNull until Update adds it, so ID reports -1 for a
        ' new coach.
        mDataRow = mDataSet.Tables(0).NewRow
        mConnection.Close()
    End Sub

    Public Overrides Sub Update()
        Dim DR(0) As DataRow
        ' A DBNull co_id marks a row never added to the table. Adding it sets its state to Added,
        ' so the adapter sends an INSERT. Loaded rows are Modified or Unchanged instead.
        If IsDBNull(mDataRow.Item("co_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If
        ' Rows passed in from Coaches arrive without an adapter. The empty -1 query gives the
        ' command builder the table schema it needs to generate commands.
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
        End If
        Dim builder As VistaDBCommandBuilder
        DR(0) = mDataRow
        ' Creating the builder attaches it to the adapter, which then gets its insert, update and
        ' delete commands. It must happen before the Update call even though the variable is never
        ' read.
        builder = New VistaDBCommandBuilder(mDataAdapter)
        ' A one-element array limits the save to this row, leaving other changed rows in a shared
        ' table unsaved.
        mDataAdapter.Update(DR)
    End Sub

    Public Overrides Sub Delete()
        ' Marks the row Deleted, so the adapter sends a DELETE keyed on the row's original values.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
        End If
        Dim builder As VistaDBCommandBuilder
        Dim DR(0) As DataRow
        DR(0) = mDataRow
        ' As in Update, the builder supplies the DELETE command the adapter needs.
        builder = New VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(DR)

    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' -1 means the coach has not been saved yet.
    ''' </summary>
    Public Overrides ReadOnly Property ID() As Integer
        Get
            If IsDBNull(mDataRow.Item("co_id")) Then
                Return -1
            End If
            Return mDataRow.Item("co_id")
        End Get
    End Property

    Public Property FirstName() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_FirstName"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_FirstName") = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_LastName"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_LastName") = value
        End Set
    End Property

    Public ReadOnly Property CoachName() As String
        Get
            ' Joins the two names with one space, so "Ann" and "Lee" give "Ann Lee".
            Return CheckDBNullString(mDataRow.Item("co_FirstName")) & " " & CheckDBNullString(mDataRow.Item("co_LastName"))
        End Get
    End Property

    Public Property Address() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Address"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Address") = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_City"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_City") = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_State"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_state") = value
        End Set
    End Property

    Public Property ZipCode() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_ZipCode"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_ZipCode") = value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Notes"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Notes") = value
        End Set
    End Property

    Public Property Position() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Position"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Position") = value
        End Set
    End Property
    Public Property Contact1() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Contact1"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Contact1") = value
        End Set
    End Property


    Public Property Contact2() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Contact2"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Contact2") = value
        End Set
    End Property

    Public Property Contact3() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Contact3"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Contact3") = value
        End Set
    End Property

    Public Property Phone1() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Phone1"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Phone1") = value
        End Set
    End Property

    Public Property Phone2() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Phone2"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Phone2") = value
        End Set
    End Property

    Public Property Phone3() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Phone3"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Phone3") = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return CheckDBNullString(mDataRow.Item("co_Email"))
        End Get
        Set(ByVal value As String)
            mDataRow.Item("co_Email") = value
        End Set
    End Property

#End Region

End Class
