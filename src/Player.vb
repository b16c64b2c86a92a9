' Wraps one row of the Players table and exposes its columns as properties. The getters read
' through CheckDBNullString or CheckDBNullDate, and the setters write straight into the row. The
' row comes from GetPlayer (by id), from NewPlayer (a blank row with the table's columns), or from
' a row passed to the constructor. Changes reach the database only when Update or Delete sends
' that single row through an adapter whose commands a VistaDBCommandBuilder generates.
Imports VistaDB.Provider

Public Class Player : Inherits AppObject

    Private mConnection As VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    ''' <summary>
    ''' This row is the only state the properties touch, so it must be set by a constructor,
    ''' GetPlayer or NewPlayer before any property is used.
    ''' </summary>
    Private mDataRow As DataRow = Nothing
    ''' <summary>
    ''' Stays Nothing for an instance built from a DataRow. Update and Delete then create one over
    ''' the Players table for the command builder.
    ''' </summary>
    Private mDataAdapter As VistaDBDataAdapter

    Public Sub New()

    End Sub

    Public Sub New(ByVal Connection As VistaDBConnection)
        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing
    End Sub

    Public Sub New(ByVal PlayerID As Integer, ByVal Conn As VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet()
        GetPlayer(PlayerID)
    End Sub

    ''' <summary>
    ''' Shares the caller's row, so the setters change that row in place. mDataSet stays Nothing
    ''' here, and GetPlayer and NewPlayer fill mDataSet, so they need a DataSet this constructor
    ''' doesn't create.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

    Public Sub GetPlayer(ByVal PlayerID As Integer)
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        mDataAdapter = New VistaDBDataAdapter("Select * from Players where pl_id = " & PlayerID, mConnection)
        mDataAdapter.Fill(mDataSet, "Players")
        ' Takes the first row returned. If no player has that id, the table is empty and Rows(0)
        ' throws.
        mDataRow = mDataSet.Tables(0).Rows(0)
        mConnection.Close()
    End Sub

    Public Sub NewPlayer()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If
        ' The pl_id = -1 query is expected to return no rows, but the Fill still gives the table
        ' the Players columns. NewRow then yields a blank row with that layout, not yet in the
        ' table, with pl_id DBNull until Update adds it.
        mDataAdapter = New VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Players")
        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()
    End Sub

    Public Overrides Sub Update()
        Dim qRows(0) As DataRow
        ' A DBNull pl_id marks a row from NewPlayer that was never saved. Adding it puts it in the
        ' Added state so the adapter inserts it, while changed loaded rows are updated.
        If IsDBNull(mDataRow("pl_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        End If
        qRows(0) = mDataRow
        ' Constructing the builder attaches it to the adapter, which then derives insert, update
        ' and delete commands from the adapter's SELECT; dbComm itself is never read. Passing a
        ' one-element array makes Update write only this row.
        Dim dbComm As VistaDBCommandBuilder = New VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(qRows)
    End Sub

    Public Overrides Sub Delete()
        ' The player's stats are deleted with him, as Players.DeleteWarningString tells the user.
        Dim cmd As New VistaDBCommand("Delete from Stats where st_Player_id = @id", mConnection)
        ' ID is read here, before mDataRow.Delete, because the current values of a deleted row can
        ' no longer be read and ID would throw afterwards. The Stats rows go first, then the
        ' player row.
        cmd.Parameters.AddWithValue("@id", ID)
        cmd.ExecuteNonQuery()
        ' Marks the row Deleted so the adapter's Update below sends a DELETE for it.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        End If
        Dim qRows(0) As DataRow
        qRows(0) = mDataRow
        Dim dbComm As VistaDBCommandBuilder = New VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(qRows)
    End Sub

    Public Overrides ReadOnly Property ID() As Integer
        Get
            ' An unsaved row from NewPlayer has a DBNull pl_id, which is reported as -1.
            If IsDBNull(mDataRow("pl_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("pl_id"))
            End If
        End Get
    End Property

    Public Property FirstName() As String
        Get
            Return CheckDBNullString(mDataRow("pl_FirstName"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_FirstName") = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return CheckDBNullString(mDataRow("pl_LastName"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_LastName") = value
        End Set
    End Property

    Public ReadOnly Property Name() As String
        Get
            ' Built from the same two columns as FirstName and LastName, joined with a single
            ' space; nothing extra is stored.
            Return CheckDBNullString(mDataRow("pl_FirstName")) & " " & CheckDBNullString(mDataRow("pl_LastName"))
        End Get
    End Property

    Public Property Address() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Address"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Address") = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return CheckDBNullString(mDataRow("pl_City"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_City") = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return CheckDBNullString(mDataRow("pl_State"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_State") = value
        End Set
    End Property

    Public Property Zipcode() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Zipcode"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Zipcode") = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Email"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Email") = value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Notes"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Notes") = value
        End Set
    End Property

    Public Property BirthDate() As System.DateTime
        Get
            Return CheckDBNullDate(mDataRow("pl_BirthDate"))
        End Get
        Set(ByVal value As System.DateTime)
            mDataRow("pl_BirthDate") = value
        End Set
    End Property

    Public Property Number() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Number"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Number") = value
        End Set
    End Property

    Public Property Contact1() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact1"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Contact1") = value
        End Set
    End Property

    Public Property Phone1() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone1"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Phone1") = value
        End Set
    End Property

    Public Property Contact2() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact2"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Contact2") = value
        End Set
    End Property

    Public Property Phone2() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone2"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Phone2") = value
        End Set
    End Property

    Public Property Contact3() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact3"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Contact3") = value
        End Set
    End Property

    Public Property Phone3() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone3"))
        End Get
        Set(ByVal value As String)
            mDataRow("pl_Phone3") = value
        End Set
    End Property

End Class
