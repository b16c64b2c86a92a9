''' <summary>
''' Holds one Practices row and saves it through a VistaDB adapter: a practice's date, time text,
''' integer pr_Field_id and notes. GetPractice loads the row, NewPractice builds it detached, or a
''' list passes it in; setters change only the DataRow. Update inserts when pr_id is null and
''' otherwise updates. Delete marks the row deleted. Each sends just this row, using commands from a
''' command builder.
''' </summary>
Public Class Practice
    Inherits AppObject

    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As DataSet = Nothing
    Private mDataRow As DataRow = Nothing
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter = Nothing

    Public Sub New()

        MyBase.New()
    End Sub

    ''' <summary>
    ''' Leaves the row Nothing until NewPractice or GetPractice runs.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)

        mConnection = Connection
        mDataSet = New DataSet()
        mDataRow = Nothing

    End Sub

    Public Sub New(ByVal PracticeID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)

        mConnection = Conn
        mDataSet = New DataSet()
        GetPractice(PracticeID)

    End Sub

    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)

        mConnection = conn
        mDataRow = dRow
    End Sub

    ''' <summary>
    ''' Rows(0) is the practice just filled into this object's empty DataSet; an unknown id makes it
    ''' throw.
    ''' </summary>
    Public Sub GetPractice(ByVal PracticeID As Integer)

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()

        End If

        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Practices where pr_id = " & PracticeID, mConnection)
        mDataAdapter.Fill(mDataSet, "Practices")
        mDataRow = mDataSet.Tables(0).Rows(0)

        mConnection.Close()

    End Sub

    Public Sub NewPractice()

        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' The fill is done for the table's columns, which NewRow copies into the detached row it
        ' returns.
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Practices")

        mDataRow = mDataSet.Tables(0).NewRow()
        mConnection.Close()

    End Sub

    Public Overrides Sub Update()

        ' A null pr_id marks an unsaved row, which must be added to the table so the adapter sends
        ' an insert.
        If IsDBNull(mDataRow("pr_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If

        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
        End If

        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        ' Kept only for its side effect: it generates the adapter's insert, update and delete
        ' commands.
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub

    Public Overrides Sub Delete()

        mDataRow.Delete()
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
        End If
        Dim recarray(0) As DataRow
        recarray(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(recarray)

    End Sub


    Public Overrides ReadOnly Property ID() As Integer
        Get
            If (IsDBNull(mDataRow("pr_id"))) Then
                Return -1
            Else
                Return mDataRow("pr_id")
            End If

        End Get

    End Property

    Public Property PracticeDate() As Date
        Get
            Return CheckDBNullDate(mDataRow("pr_Date"))
        End Get
        Set(ByVal Value As Date)
            mDataRow("pr_Date") = Value
        End Set

    End Property

    Public Property PracticeTime() As String
        Get
            Return CheckDBNullString(mDataRow("pr_Time"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pr_Time") = Value
        End Set

    End Property

    ''' <summary>
    ''' Joins the date, converted to text by the &amp; operator, and the stored time text with one
    ''' space between them.
    ''' </summary>
    Public ReadOnly Property PracticeDateTime() As String
        Get
            Return CheckDBNullDate(mDataRow("pr_Date")) & " " & CheckDBNullString(mDataRow("pr_Time"))
        End Get

    End Property

    Public Property FieldID() As Integer
        Get
            Return CheckDBNullInt(mDataRow("pr_Field_id"))
        End Get
        Set(ByVal Value As Integer)
            mDataRow("pr_Field_id") = Value
        End Set

    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("pr_Notes"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pr_Notes") = Value
        End Set

    End Property


    ''' <summary>
    ''' A null time gives DateTime.MinValue; otherwise CDate parses the stored time text, throwing
    ''' if it is not a valid date or time.
    ''' </summary>
    Public ReadOnly Property PracticeTimeVal() As DateTime
        Get
            If IsDBNull(mDataRow("pr_time")) Then
                Return DateTime.MinValue
            Else
                Return CDate(mDataRow("pr_time"))
            End If

        End Get
    End Property

End Class
