''' <summary>
''' Represents one Opponents record through a single DataRow, loaded by GetOpponent, created by
''' NewOpponent, or given by the Opponents list. Property setters write only into that row. Update
''' and Delete send just this row through a data adapter whose commands come from a command builder.
''' A null op_id makes Update insert; otherwise it updates.
''' </summary>
Public Class Opponent
    Inherits AppObject

    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Public Sub New()

        MyBase.New()
    End Sub

    ''' <summary>
    ''' Callers must follow this with NewOpponent or GetOpponent, since the row is still Nothing.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)

        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing

    End Sub

    Public Sub New(ByVal OpponentID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)

        mConnection = Conn
        mDataSet = New DataSet()
        GetOpponent(OpponentID)

    End Sub

    ''' <summary>
    ''' The row belongs to the list's DataSet, so property changes here are seen there too; no
    ''' DataSet of its own is created.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

    ''' <summary>
    ''' Opens the connection only when it is not already open and closes it after the fill; Rows(0)
    ''' throws if op_id matches nothing.
    ''' </summary>
    Public Sub GetOpponent(ByVal OpponentID As Integer)

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()

        End If

        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Opponents where op_id = " & OpponentID, mConnection)
        mDataAdapter.Fill(mDataSet, "Opponents")
        mDataRow = mDataSet.Tables(0).Rows(0)

        mConnection.Close()

    End Sub

    Public Sub NewOpponent()

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' Used only to load the Opponents columns into Tables(0), so the NewRow below gets the
        ' same columns.
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Opponents")

        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()

    End Sub

    Public Overrides Sub Update()

        ' Adding the new row gives it the Added state, which is what makes the adapter issue an
        ' insert for it.
        If IsDBNull(mDataRow("op_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If

        ' A row from the list constructor has no adapter yet, so one is built on a select of
        ' Opponents for the command builder to read.
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
        End If

        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    Public Overrides Sub Delete()

        ' Deleted state makes the adapter send a delete for this row below.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
        End If
        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    ''' <summary>
    ''' -1 stands for a row not yet in the database, matching the null op_id that Update checks.
    ''' </summary>
    Public Overrides ReadOnly Property ID() As Integer
        Get
            If (IsDBNull(mDataRow("op_id"))) Then
                Return -1
            Else
                Return mDataRow("op_id")
            End If

        End Get

    End Property


    Public Property TeamName() As String
        Get
            Return CheckDBNullString(mDataRow("op_TeamName"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_TeamName") = Value
        End Set

    End Property

    Public Property Manager() As String
        Get
            Return CheckDBNullString(mDataRow("op_Manager"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_Manager") = Value
        End Set

    End Property

    Public Property ManagerPhone() As String
        Get
            Return CheckDBNullString(mDataRow("op_ManagerPhone"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_ManagerPhone") = Value
        End Set

    End Property

    Public Property Other() As String
        Get
            Return CheckDBNullString(mDataRow("op_Other"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_Other") = Value
        End Set

    End Property


    Public Property OtherPhone() As String
        Get
            Return CheckDBNullString(mDataRow("op_OtherPhone"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_OtherPhone") = Value
        End Set

    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("op_Notes"))
        End Get
        Set(ByVal Value As String)
            mDataRow("op_Notes") = Value
        End Set

    End Property

End Class
