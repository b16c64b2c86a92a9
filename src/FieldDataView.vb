Imports VistaDB.Provider

''' <summary>
''' Shows and edits one Field (a game or practice location); the grid lists fields by name and city.
''' </summary>
Public Class FieldDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mField As Field
    ''' <summary>
    ''' Kept only for the DBConn property. Field handles its own reads and writes.
    ''' </summary>
    Private mConn As VistaDBConnection

#Region "DataViewer"
    ''' <summary>
    ''' Writes all nine boxes into the Field and then calls Update, so one save holds every edit. If
    ''' no field is assigned, nothing happens.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mField Is Nothing = False Then
            With mField
                .Name = txtName.Text
                .Address = txtAddress.Text
                .City = txtCity.Text
                .State = txtState.Text
                .ZipCode = txtZipCode.Text
                .Contact = txtContact.Text
                .ContactPhone = txtContactPhone.Text
                .Directions = txtDirections.Text
                .Notes = txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mField is used without a Nothing check.
        mField.Delete()
    End Sub

    ''' <summary>
    ''' Fills the boxes from the Field in the same order UpdateViewer reads them. Without an
    ''' assigned field, the previous values stay on screen.
    ''' </summary>
    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mField Is Nothing = False Then
            With mField
                txtName.Text = .Name
                txtAddress.Text = .Address
                txtCity.Text = .City
                txtState.Text = .State
                txtZipCode.Text = .ZipCode
                txtContact.Text = .Contact
                txtContactPhone.Text = .ContactPhone
                txtDirections.Text = .Directions
                txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mField
        End Get
        Set(ByVal Value As AppObject)
            ' CType throws for any AppObject that is not a Field. Nothing is allowed and makes
            ' Show and Update do nothing.
            mField = CType(Value, Field)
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
    ''' Nothing to load here. The view has no list that must be filled before ShowViewer.
    ''' </summary>
    Private Sub FieldDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Datagrid for fields to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            ' DG is the grid this view gives the host through DataViewer.
            Return DG
        End Get
    End Property
#End Region

#Region "DataView Contracts"
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' txtName has TabIndex 0.
        txtName.Focus()
    End Sub
#End Region

End Class
