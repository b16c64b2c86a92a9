''' <summary>
''' Wraps one row of the Fields table and saves it through a VistaDB data adapter. GetField loads
''' the row by id, NewField builds it detached, or a Fields list hands it in. Property setters
''' change only that DataRow. Update and Delete send just this one row, using commands from a
''' command builder. A null fl_id, which ID reports as -1, makes Update insert.
''' </summary>
Public Class Field
    Inherits AppObject

    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Public Sub New()

        MyBase.New()
    End Sub

    ''' <summary>
    ''' Row stays Nothing until NewField or GetField runs.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)

        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing

    End Sub

    Public Sub New(ByVal FieldID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)

        mConnection = Conn
        mDataSet = New DataSet()
        GetField(FieldID)

    End Sub

    ''' <summary>
    ''' Opens the connection only if needed and closes it after the fill; with no matching id,
    ''' Rows(0) throws.
    ''' </summary>
    Public Sub GetField(ByVal FieldID As Integer)

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()

        End If

        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Fields where fl_id = " & FieldID, mConnection)
        mDataAdapter.Fill(mDataSet, "Fields")
        mDataRow = mDataSet.Tables(0).Rows(0)

        mConnection.Close()

    End Sub

    Public Sub NewField()

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' This fill gives Tables(0) the Fields columns, so NewRow builds a matching row that stays
        ' detached, with fl_id null, until Update adds it.
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Fields")

        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()

    End Sub

    Public Overrides Sub Update()

        ' A null fl_id marks a row from NewField; adding it to the table sets its state to Added,
        ' so the adapter sends an insert rather than an update.
        If IsDBNull(mDataRow("fl_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If

        ' Rows handed in by the list constructor come without an adapter; this select on Fields is
        ' enough for the command builder to derive its commands.
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
        End If

        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        ' The builder is never read, but creating it attaches generated insert, update and delete
        ' commands to the adapter, which the Update call needs.
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    Public Overrides Sub Delete()

        ' Marks the row Deleted so the following adapter Update sends a delete for it.
        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
        End If
        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    Public Overrides ReadOnly Property ID() As Integer
        Get
            If (IsDBNull(mDataRow("fl_id"))) Then
                Return -1
            Else
                Return mDataRow("fl_id")
            End If

        End Get

    End Property

    ''' <summary>
    ''' Reads through the base class's CheckDBNullString; the setter writes the raw value, saved
    ''' only by Update.
    ''' </summary>
    Public Property Name() As String
        Get
            Return CheckDBNullString(mDataRow("fl_Name"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_Name") = Value
        End Set

    End Property

    Public Property Address() As String
        Get
            Return CheckDBNullString(mDataRow("fl_Address"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_Address") = Value
        End Set

    End Property

    Public Property City() As String
        Get
            Return CheckDBNullString(mDataRow("fl_City"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_City") = Value
        End Set

    End Property

    Public Property State() As String
        Get
            Return CheckDBNullString(mDataRow("fl_State"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_State") = Value
        End Set

    End Property

    Public Property ZipCode() As String
        Get
            Return CheckDBNullString(mDataRow("fl_ZipCode"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_ZipCode") = Value
        End Set

    End Property

    Public Property Contact() As String
        Get
            Return CheckDBNullString(mDataRow("fl_Contact"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_Contact") = Value
        End Set

    End Property

    Public Property ContactPhone() As String
        Get
            Return CheckDBNullString(mDataRow("fl_ContactPhone"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_ContactPhone") = Value
        End Set

    End Property

    Public Property Directions() As String
        Get
            Return CheckDBNullString(mDataRow("fl_Directions"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_Directions") = Value
        End Set

    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("fl_Notes"))
        End Get
        Set(ByVal Value As String)
            mDataRow("fl_Notes") = Value
        End Set

    End Property

    ''' <summary>
    ''' Used by Fields: the row stays in the list's DataSet, so edits here change that shared row.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

End Class
