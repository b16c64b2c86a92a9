Imports VistaDB.Provider

''' <summary>
''' Shows and edits one GameType, a season such as "Fall 2012"; the grid lists seasons by type and year.
''' </summary>
Public Class GameTypeDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mGameType As GameType
    Private mConn As VistaDBConnection

#Region "DataViewer"
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mGameType Is Nothing = False Then
            With mGameType
                .Type = txtType.Text
                .Year = CInt(numYear.Value)
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mGameType is used without a Nothing check.
        mGameType.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mGameType Is Nothing = False Then
            With mGameType
                txtType.Text = .Type
                ' A new season (year 0) or a year out of the box's range shows the current year.
                If .Year >= numYear.Minimum AndAlso .Year <= numYear.Maximum Then numYear.Value = .Year Else numYear.Value = Now.Year
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mGameType
        End Get
        Set(ByVal Value As AppObject)
            mGameType = CType(Value, GameType)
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

    Private Sub GameTypeDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Datagrid for seasons to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property
#End Region

#Region "DataView Contracts"
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' txtType has TabIndex 0.
        txtType.Focus()
    End Sub
#End Region

End Class
