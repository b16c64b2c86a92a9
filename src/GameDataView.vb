Imports VistaDB.Provider

''' <summary>
''' Shows and edits one Game; its opponent, field and season are picked from lists filled on Load.
''' </summary>
Public Class GameDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mGame As Game
    Private mConn As VistaDBConnection

#Region "DataViewer"
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mGame Is Nothing = False Then
            With mGame
                .GameDate = dtpGameDate.Value.Date
                .GameTime = txtGameTime.Text
                If cmbOpponent.SelectedValue Is Nothing Then .OpponentID = 0 Else .OpponentID = CInt(cmbOpponent.SelectedValue)
                If cmbField.SelectedValue Is Nothing Then .FieldID = 0 Else .FieldID = CInt(cmbField.SelectedValue)
                If cmbGameType.SelectedValue Is Nothing Then .GameTypeID = 0 Else .GameTypeID = CInt(cmbGameType.SelectedValue)
                .HomeTeam = chkHomeTeam.Checked
                .Notes = txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mGame is used without a Nothing check.
        mGame.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mGame Is Nothing = False Then
            With mGame
                dtpGameDate.Value = .GameDate
                txtGameTime.Text = .GameTime
                SelectID(cmbOpponent, .OpponentID)
                SelectID(cmbField, .FieldID)
                SelectID(cmbGameType, .GameTypeID)
                chkHomeTeam.Checked = .HomeTeam
                txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mGame
        End Get
        Set(ByVal Value As AppObject)
            mGame = CType(Value, Game)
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

    Private Sub GameDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mConn Is Nothing Then Exit Sub
        Dim opponents As New Opponents(mConn) : opponents.GetObjects()
        Dim opponentList As New List(Of ListItem)
        If opponents.Items IsNot Nothing Then
            For Each o As Opponent In opponents.Items
                opponentList.Add(New ListItem(CStr(o.ID), o.TeamName))
            Next
        End If
        cmbOpponent.DisplayMember = "Display"
        cmbOpponent.ValueMember = "Value"
        cmbOpponent.DataSource = opponentList
        SelectID(cmbOpponent, 0)

        Dim fields As New Fields(mConn) : fields.GetObjects()
        Dim fieldList As New List(Of ListItem)
        If fields.Items IsNot Nothing Then
            For Each f As Field In fields.Items
                fieldList.Add(New ListItem(CStr(f.ID), f.Name))
            Next
        End If
        cmbField.DisplayMember = "Display"
        cmbField.ValueMember = "Value"
        cmbField.DataSource = fieldList
        SelectID(cmbField, 0)

        Dim gametypes As New GameTypes(mConn) : gametypes.GetObjects()
        Dim gameTypeList As New List(Of ListItem)
        If gametypes.Items IsNot Nothing Then
            For Each gt As GameType In gametypes.Items
                gameTypeList.Add(New ListItem(CStr(gt.ID), gt.Type & " " & gt.YearString))
            Next
        End If
        cmbGameType.DisplayMember = "Display"
        cmbGameType.ValueMember = "Value"
        cmbGameType.DataSource = gameTypeList
        SelectID(cmbGameType, 0)

        ' A record shown before the lists were filled gets its choices now.
        ShowViewer()
    End Sub
#End Region

    ''' <summary>
    ''' Selects the list item whose value is id; an id of 0, or one not in the list, selects nothing.
    ''' </summary>
    Private Sub SelectID(ByVal list As ComboBox, ByVal id As Integer)
        If id > 0 Then list.SelectedValue = CStr(id)
        If id <= 0 OrElse CStr(list.SelectedValue) <> CStr(id) Then
            ' A bound list moved off -1 can fall back to its first item, so -1 is set twice.
            list.SelectedIndex = -1
            list.SelectedIndex = -1
        End If
    End Sub

#Region "Properties"
    ''' <summary>
    ''' Datagrid for games to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property
#End Region

#Region "DataView Contracts"
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' dtpGameDate has TabIndex 0.
        dtpGameDate.Focus()
    End Sub
#End Region

End Class
