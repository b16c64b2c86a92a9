Imports VistaDB.Provider

Public Class OpponentDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mOpponent As Opponent
    Private mConn As VistaDBConnection

#Region "DataViewer"
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mOpponent Is Nothing = False Then
            With mOpponent
                .TeamName = txtName.Text
                .Manager = txtManager.Text
                ' With the mask's default text format, the stored phone includes the literals,
                ' such as "(555) 123-4567".
                .ManagerPhone = txtPhone.Text
                .Other = txtOther.Text
                .OtherPhone = txtOtherPhone.Text
                .Notes = txtNotes.Text
                ' Update runs only after every field has been copied, so one save writes all edits
                ' together.
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mOpponent is used without a Nothing check.
        mOpponent.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        ' With no record, the boxes keep whatever text they last showed.
        If mOpponent Is Nothing = False Then
            With mOpponent
                txtName.Text = .TeamName
                txtManager.Text = .Manager
                txtPhone.Text = .ManagerPhone
                txtOther.Text = .Other
                txtOtherPhone.Text = .OtherPhone
                txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mOpponent
        End Get
        Set(ByVal Value As AppObject)
            ' Any value other than an Opponent or Nothing throws InvalidCastException here.
            ' Nothing clears the record, so UpdateViewer and ShowViewer then do nothing.
            mOpponent = CType(Value, Opponent)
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

    Private Sub OpponentDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Datagrid for teams to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            ' DG sits inside KryptonPanel2, which is hidden within this control.
            Return DG
        End Get
    End Property
#End Region

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub

#Region "DataView Contracts"
    ''' <summary>
    ''' This should focus the the child ontrol with 
    ''' the first tab index in the layout of components
    ''' </summary>
    ''' <remarks>
    ''' Im not a big fan of this but until we figure out a better way to
    ''' do this then so be it.
    ''' </remarks>
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' txtName has TabIndex 0.
        txtName.Focus()
    End Sub
#End Region

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
End Class
