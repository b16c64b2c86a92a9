Imports VistaDB.Provider

''' <summary>
''' Shows and edits one Player; the grid lists players by last name, first name and number.
''' </summary>
Public Class PlayerDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mPlayer As Player
    ''' <summary>
    ''' Only stored and returned through DBConn. Player does its own database work.
    ''' </summary>
    Private mConn As VistaDBConnection

#Region "DataViewer"
    ''' <summary>
    ''' Moves all sixteen inputs into the Player before calling Update, so the save covers every
    ''' field. If no player is assigned, it does nothing.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mPlayer Is Nothing = False Then
            With mPlayer
                .FirstName = txtFirstName.Text
                .LastName = txtLastName.Text
                ' Number is copied as text, so the player's number is taken exactly as typed with
                ' no numeric check.
                .Number = txtNumber.Text
                ' .Date drops the picker's time of day, so only the calendar date is stored as the
                ' birth date.
                .BirthDate = dtpBirthDate.Value.Date
                .Address = txtAddress.Text
                .City = txtCity.Text
                .State = txtState.Text
                .Zipcode = txtZipcode.Text
                .Email = txtEmail.Text
                .Contact1 = txtContact1.Text
                .Phone1 = txtPhone1.Text
                .Contact2 = txtContact2.Text
                .Phone2 = txtPhone2.Text
                .Contact3 = txtContact3.Text
                .Phone3 = txtPhone3.Text
                .Notes = txtNotes.Text
                ' Called last, after every property is set. Edits reach the player object only
                ' through this method.
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mPlayer is used without a Nothing check.
        mPlayer.Delete()
    End Sub

    ''' <summary>
    ''' Mirrors UpdateViewer field for field, so a show followed by an update writes back what was
    ''' shown. With no player assigned, the controls keep their old values.
    ''' </summary>
    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mPlayer Is Nothing = False Then
            With mPlayer
                txtFirstName.Text = .FirstName
                txtLastName.Text = .LastName
                txtNumber.Text = .Number
                ' A player with no birth date shows today.
                dtpBirthDate.Value = .BirthDate
                txtAddress.Text = .Address
                txtCity.Text = .City
                txtState.Text = .State
                txtZipcode.Text = .Zipcode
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
            Return mPlayer
        End Get
        Set(ByVal Value As AppObject)
            ' CType throws for an AppObject that is not a Player. Passing Nothing leaves the view
            ' with no record, and Show and Update then do nothing.
            mPlayer = CType(Value, Player)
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
    ''' Nothing to prepare on Load, because no list has to be filled before ShowViewer.
    ''' </summary>
    Private Sub PlayerDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Datagrid for players to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            ' DG is the grid the host reads through DataViewer.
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
