Imports VistaDB.Provider

''' <summary>
''' Shows and edits one Coach; the grid lists coaches by last name, first name and position.
''' </summary>
Public Class CoachDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mCoach As Coach
    ''' <summary>
    ''' The connection given through DBConn. This view only stores it and hands it back, because
    ''' reading and saving go through the Coach object.
    ''' </summary>
    Private mConn As VistaDBConnection

#Region "DataViewer"
    ''' <summary>
    ''' Copies each text box into the matching Coach property and then saves. If no coach is
    ''' assigned, the edits stay in the boxes and nothing is written.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mCoach Is Nothing = False Then
            With mCoach
                .FirstName = txtFirstName.Text
                .LastName = txtLastName.Text
                .Position = txtPosition.Text
                .Address = txtAddress.Text
                .City = txtCity.Text
                .State = txtState.Text
                .ZipCode = txtZipCode.Text
                .Email = txtEmail.Text
                .Contact1 = txtContact1.Text
                .Phone1 = txtPhone1.Text
                .Contact2 = txtContact2.Text
                .Phone2 = txtPhone2.Text
                .Contact3 = txtContact3.Text
                .Phone3 = txtPhone3.Text
                .Notes = txtNotes.Text
                ' Update runs only after all fifteen properties are set, so one save carries every
                ' edit. Typing into the boxes changes nothing on the coach until UpdateViewer
                ' runs.
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mCoach is used without a Nothing check.
        mCoach.Delete()
    End Sub

    ''' <summary>
    ''' This is the reverse of UpdateViewer, with the same fields in the same order, so each box
    ''' round-trips to one property. If no coach is assigned, the boxes keep whatever they held
    ''' before.
    ''' </summary>
    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mCoach Is Nothing = False Then
            With mCoach
                txtFirstName.Text = .FirstName
                txtLastName.Text = .LastName
                txtPosition.Text = .Position
                txtAddress.Text = .Address
                txtCity.Text = .City
                txtState.Text = .State
                txtZipCode.Text = .ZipCode
                txtEmail.Text = .Email
                txtContact1.Text = .Contact1
                txtPhone1.Text = .Phone1
                txtContact2.Text = .Contact2
                txtPhone2.Text = .Phone2
                txtContact3.Text = .Contact3
                txtPhone3.Text = .Phone3
                txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mCoach
        End Get
        Set(ByVal Value As AppObject)
            ' CType throws InvalidCastException for an AppObject that is not a Coach. Nothing is
            ' accepted, and it turns ShowViewer and UpdateViewer into no-ops.
            mCoach = CType(Value, Coach)
        End Set
    End Property

    Public Property DBConn() As VistaDB.Provider.VistaDBConnection Implements DataViewer.DBConn
        Get
            Return mConn
        End Get
        Set(ByVal Value As VistaDB.Provider.VistaDBConnection)
            mConn = Value
        End Set
    End Property

    ''' <summary>
    ''' Load has nothing to prepare. This view has no pick lists, so ShowViewer can run at any time.
    ''' </summary>
    Private Sub CoachDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Datagrid for coaches to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            ' DG is the grid the host reaches through the DataViewer contract.
            Return DG
        End Get
    End Property
#End Region

#Region "DataView Contracts"
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' txtFirstName has TabIndex 0.
        txtFirstName.Focus()
    End Sub
#End Region

End Class
