''' <summary>
''' A filter panel control that lets the user narrow and order a stats view, building the result in
''' a StatViewFilter object. The caller sets the Show flags, SortByType and DBConn, then calls
''' ShowFilter. ShowFilter resets the filter, shows only the requested panels, fills their combo
''' boxes from the database and seeds the filter from the initial selections. After that, user
''' selection events write straight into the same StatViewFilter instance, gated by the Loaded flag,
''' and the Refresh button raises FilterChanged so the filter can be read and applied. SetGroupBy
''' ties the group-by choice to the first entry of the sort list.
''' </summary>
Public Class Filter

    ''' <summary>
    ''' Chooses which stat columns ShowFilter lists in the sort combo. ShowFilter only matches
    ''' SortByOffense, SortByDefense, SortBySpecialTeams and SortByAll, so the other values leave
    ''' just the group-by entry.
    ''' </summary>
    Public Enum SortType
        SortByHitting = 0
        SortByPitching = 1
        SortByFielding = 2
        SortByAll = 3
        SortByOffense = 4
        SortByDefense = 5
        SortBySpecialTeams = 6
    End Enum

    ''' <summary>
    ''' Raised only from the Refresh button click in this class. Selection changes update
    ''' StatViewFilter without notice, so listeners learn of them only through this event.
    ''' </summary>
    Public Event FilterChanged()

#Region "Properties"
    ''' <summary>
    ''' These display flags are read only by ShowFilter, so changing one after it has run has no
    ''' effect until ShowFilter is called again.
    ''' </summary>
    Private mShowOpponent As Boolean = False
    Private mShowLocation As Boolean = False
    Private mShowGame As Boolean = False
    Private mShowPlayer As Boolean = False
    Private mShowSeason As Boolean = False
    Private mShowDate As Boolean = False
    Private mShowGroupBy As Boolean = False
    Private mShowRefreshButton As Boolean = True
    Private mShowSortBy As Boolean = False
    Private mSortByType As SortType = SortType.SortByHitting
    ''' <summary>
    ''' Passed to every collection that ShowFilter loads and used for the date range queries, so it
    ''' has to be set before ShowFilter whenever any of those panels is shown.
    ''' </summary>
    Private mDBConn As VistaDB.Provider.VistaDBConnection = Nothing
    ''' <summary>
    ''' Replaced with a new instance on each ShowFilter call, so a reference obtained before that
    ''' call stops receiving the user's selections.
    ''' </summary>
    Private mStatViewFilter As FootballStatManager.StatViewFilter
    ''' <summary>
    ''' False while ShowFilter is populating controls, so the SelectionChangeCommitted handlers
    ''' ignore changes until setup ends; the date picker handlers do not check it.
    ''' </summary>
    Private Loaded As Boolean = False

    Public Property ShowRefreshButton As Boolean
        Get
            Return mShowRefreshButton
        End Get
        Set(value As Boolean)
            mShowRefreshButton = value
        End Set
    End Property

    Public Property ShowGroupBy As Boolean
        Get
            Return mShowGroupBy
        End Get
        Set(value As Boolean)
            mShowGroupBy = value
        End Set
    End Property

    ''' <summary>
    ''' A filter assigned here is discarded by the next ShowFilter, which builds its own.
    ''' </summary>
    Public Property StatViewFilter() As FootballStatManager.StatViewFilter
        Get
            Return mStatViewFilter
        End Get
        Set(value As FootballStatManager.StatViewFilter)
            mStatViewFilter = value
        End Set
    End Property

    Public Property DBConn() As VistaDB.Provider.VistaDBConnection
        Get
            Return mDBConn
        End Get
        Set(value As VistaDB.Provider.VistaDBConnection)
            mDBConn = value
        End Set
    End Property

    Public Property ShowDate() As Boolean
        Get
            Return mShowDate
        End Get
        Set(value As Boolean)
            mShowDate = value
        End Set
    End Property

    Public Property ShowSeason() As Boolean
        Get
            Return mShowSeason
        End Get
        Set(value As Boolean)
            mShowSeason = value
        End Set
    End Property

    Public Property ShowPlayer() As Boolean
        Get
            Return mShowPlayer
        End Get
        Set(value As Boolean)
            mShowPlayer = value
        End Set
    End Property

    Public Property ShowGame() As Boolean
        Get
            Return mShowGame
        End Get
        Set(value As Boolean)
            mShowGame = value
        End Set
    End Property

    Public Property ShowLocation() As Boolean
        Get
            Return mShowLocation
        End Get
        Set(value As Boolean)
            mShowLocation = value
        End Set
    End Property

    Public Property ShowOpponent() As Boolean
        Get
            Return mShowOpponent
        End Get
        Set(value As Boolean)
            mShowOpponent = value
        End Set
    End Property

    Public Property ShowSortBy As Boolean
        Get
            Return mShowSortBy
        End Get
        Set(value As Boolean)
            mShowSortBy = value
        End Set
    End Property

    Public Property SortByType As SortType
        Get
            Return mSortByType
        End Get
        Set(value As SortType)
            mSortByType = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Rebuilds the whole control from the current settings: each section either shows and refills
    ''' its panel or hides it. Because every list opens on its -1 entry, the IDs stay -1 after this
    ''' call, and the dates stay DateTime.MinValue unless the date panel is shown.
    ''' </summary>
    Public Sub ShowFilter()

        Loaded = False

        ' -1 is the no-filter value for each ID. The <All> entry added to every list below carries
        ' the same -1, so picking it restores this state.
        mStatViewFilter = New StatViewFilter
        With mStatViewFilter
            .OpponentID = -1
            .LocationID = -1
            .GameID = -1
            .PlayerID = -1
            .SeasonID = -1
            .BeginDate = DateTime.MinValue
            .EndDate = DateTime.MinValue
        End With

        ' This one instance is placed at the head of every list, so each combo opens on <All> at
        ' index 0.
        Dim emptyItem As New ListItem("-1", "<All>")

        If mShowGroupBy = True Then
            cmbGroupBy.Items.Clear()
            Me.GroupByPanel.Visible = True

            ' Tested against the newly created filter, so whether Player is offered depends on the
            ' GroupBy value that a fresh StatViewFilter starts with.
            If mStatViewFilter.GroupBy <> StatViewFilter.StatViewFilterGroupBy.ByPlayer Then
                cmbGroupBy.Items.Add("Player")
            End If

            cmbGroupBy.Items.Add("Game")
            cmbGroupBy.Items.Add("Season")
            cmbGroupBy.Items.Add("Location")
            cmbGroupBy.Items.Add("Opponent")

            ' Setting the index in code does not raise SelectionChangeCommitted, so SetGroupBy is
            ' called directly to copy the initial choice into the filter.
            cmbGroupBy.SelectedIndex = 0
            SetGroupBy()

        Else
            GroupByPanel.Visible = False
        End If

        If mShowPlayer = True Then
            ' DataSource is cleared first because Items cannot be modified while a data source is
            ' bound.
            cmbPlayers.DataSource = Nothing
            cmbPlayers.Items.Clear()
            Me.PlayerPanel.Visible = True

            ' The connection is handed to the collection and GetObjects loads it; if Items is
            ' Nothing, the list keeps only <All>.
            Dim players As New FootballStatManager.Players(mDBConn)
            players.GetObjects()

            Dim playerlist As New List(Of ListItem)
            playerlist.Add(emptyItem)
            Dim l As ListItem

            If players IsNot Nothing AndAlso players.Items IsNot Nothing Then
                For Each player As FootballStatManager.Player In players.Items
                    ' Shown as first name, a space, then last name; the player's ID is the value
                    ' later written to PlayerID.
                    l = New ListItem(player.ID, player.FirstName & " " & player.LastName)
                    playerlist.Add(l)
                Next
            End If

            ' With these members set, SelectedValue yields the chosen item's Value, which the
            ' selection handlers copy into the filter.
            cmbPlayers.DisplayMember = "Display"
            cmbPlayers.ValueMember = "Value"
            cmbPlayers.DataSource = playerlist
            cmbPlayers.SelectedIndex = 0

        Else
            PlayerPanel.Visible = False
        End If

        If mShowOpponent = True Then
            cmbOpponents.DataSource = Nothing
            cmbOpponents.Items.Clear()
            Me.OpponentPanel.Visible = True

            Dim opponents As New FootballStatManager.Opponents(mDBConn)
            opponents.GetObjects()

            Dim opponentlist As New List(Of ListItem)
            opponentlist.Add(emptyItem)
            Dim l As ListItem

            If opponents IsNot Nothing AndAlso opponents.Items IsNot Nothing Then
                For Each opponent As FootballStatManager.Opponent In opponents.Items
                    l = New ListItem(opponent.ID, opponent.TeamName)
                    opponentlist.Add(l)
                Next
            End If

            cmbOpponents.DisplayMember = "Display"
            cmbOpponents.ValueMember = "Value"
            cmbOpponents.DataSource = opponentlist
            cmbOpponents.SelectedIndex = 0


        Else
            OpponentPanel.Visible = False
        End If

        If mShowLocation = True Then
            cmbLocations.DataSource = Nothing
            cmbLocations.Items.Clear()
            Me.LocationPanel.Visible = True

            ' Locations come from the Fields collection: each field's Name is shown and its ID
            ' becomes LocationID.
            Dim fields As New FootballStatManager.Fields(mDBConn)
            fields.GetObjects()

            Dim fieldlist As New List(Of ListItem)
            fieldlist.Add(emptyItem)

            Dim l As ListItem
            If fields IsNot Nothing AndAlso fields.Items IsNot Nothing Then
                For Each field As FootballStatManager.Field In fields.Items
                    l = New ListItem(field.ID, field.Name)
                    fieldlist.Add(l)
                Next
            End If

            cmbLocations.DisplayMember = "Display"
            cmbLocations.ValueMember = "Value"
            cmbLocations.DataSource = fieldlist
            cmbLocations.SelectedIndex = 0


        Else
            LocationPanel.Visible = False
        End If

        If mShowGame = True Then
            cmbGames.DataSource = Nothing
            cmbGames.Items.Clear()
            Me.GamePanel.Visible = True

            Dim games As New FootballStatManager.Games(mDBConn)
            games.GetObjects()

            Dim gamelist As New List(Of ListItem)
            gamelist.Add(emptyItem)

            Dim l As ListItem
            If games IsNot Nothing AndAlso games.Items IsNot Nothing Then
                For Each game As FootballStatManager.Game In games.Items
                    ' Displays the short date, then "vs." for a home game or "@" otherwise, then
                    ' the opponent name.
                    l = New ListItem(game.ID, game.GameDate.ToShortDateString & " " & IIf(game.HomeTeam = True, "vs.", "@") & " " & game.OpponentName)
                    gamelist.Add(l)
                Next
            End If

            cmbGames.DisplayMember = "Display"
            cmbGames.ValueMember = "Value"
            cmbGames.DataSource = gamelist
            cmbGames.SelectedIndex = 0


        Else
            GamePanel.Visible = False
        End If

        If mShowSeason = True Then
            cmbSeasons.DataSource = Nothing
            cmbSeasons.Items.Clear()
            Me.SeasonPanel.Visible = True

            ' The season list is filled from GameTypes, showing each Type and storing its ID as
            ' SeasonID.
            Dim gametypes As New FootballStatManager.GameTypes(mDBConn)
            gametypes.GetObjects()

            Dim gametypelist As New List(Of ListItem)
            gametypelist.Add(emptyItem)

            Dim l As ListItem
            If gametypes IsNot Nothing AndAlso gametypes.Items IsNot Nothing Then
                For Each gametype As FootballStatManager.GameType In gametypes.Items
                    l = New ListItem(gametype.ID, gametype.Type)
                    gametypelist.Add(l)
                Next
            End If

            cmbSeasons.DisplayMember = "Display"
            cmbSeasons.ValueMember = "Value"
            cmbSeasons.DataSource = gametypelist
            cmbSeasons.SelectedIndex = 0

        Else
            SeasonPanel.Visible = False
        End If

        If mShowDate = True Then

            Dim cmd As VistaDB.Provider.VistaDBCommand


            ' The earliest game date sets the start picker. ExecuteScalar returns Nothing when
            ' Games has no rows, and the picker then falls back to the current date and time.
            cmd = New VistaDB.Provider.VistaDBCommand("SELECT top 1 ga_Date from Games order by ga_Date asc", mDBConn)

            Dim o As Object
            o = cmd.ExecuteScalar
            If o Is Nothing Then
                DateTimePicker1.Value = Now()
            Else
                DateTimePicker1.Value = CDate(o)
            End If

            ' The latest game date sets the end picker the same way, so the initial range spans
            ' every stored game.
            cmd = New VistaDB.Provider.VistaDBCommand("SELECT top 1 ga_Date from Games order by ga_Date desc", mDBConn)

            o = cmd.ExecuteScalar
            If o Is Nothing Then
                DateTimePicker2.Value = Now()
            Else
                DateTimePicker2.Value = CDate(o)
            End If

            Me.DatePanel.Visible = True

            ' Assigned explicitly so the filter holds the pickers' values even when a setting
            ' above left a picker unchanged and raised no ValueChanged.
            mStatViewFilter.BeginDate = DateTimePicker1.Value
            mStatViewFilter.EndDate = DateTimePicker2.Value

        Else
            DatePanel.Visible = False

        End If


        If mShowSortBy = True Then

            cmbSortBy.Items.Clear()
            cmbSortBy.DisplayMember = "Display"
            cmbSortBy.ValueMember = "Value"
            ' The first entry shows the current group-by text with value -1, matching the
            ' SortString set below. It relies on cmbGroupBy having been filled earlier in this
            ' method, and SetGroupBy replaces it when the grouping changes.
            cmbSortBy.Items.Add(New ListItem("-1", Me.cmbGroupBy.Text))

            ' With SortByAll every section is added, each preceded by a blank row, a heading and
            ' another blank row, all valued -1. The list then reads: group-by entry, three rows,
            ' offense columns, three rows, defense columns, three rows, special teams columns.
            ' Choosing a heading or blank row sets SortString to -1, the same as the first entry.
            If mSortByType = SortType.SortByOffense OrElse mSortByType = SortType.SortByAll Then
                If mSortByType = SortType.SortByAll Then
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                    cmbSortBy.Items.Add(New ListItem("-1", "Offense"))
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                End If
                For Each c As StatColumn In mStatColumns.OffenseItems
                    ' Each column is listed as short name, dash, long name; its ColumnName is the
                    ' value that becomes SortString.
                    cmbSortBy.Items.Add(New ListItem(c.ColumnName, c.ShortName & " - " & c.LongName))
                Next
            End If

            If mSortByType = SortType.SortByDefense OrElse mSortByType = SortType.SortByAll Then
                If mSortByType = SortType.SortByAll Then
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                    cmbSortBy.Items.Add(New ListItem("-1", "Defense"))
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                End If
                For Each c As StatColumn In mStatColumns.DefenseItems
                    cmbSortBy.Items.Add(New ListItem(c.ColumnName, c.ShortName & " - " & c.LongName))
                Next
            End If

            If mSortByType = SortType.SortBySpecialTeams OrElse mSortByType = SortType.SortByAll Then
                If mSortByType = SortType.SortByAll Then
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                    cmbSortBy.Items.Add(New ListItem("-1", "Special Teams"))
                    cmbSortBy.Items.Add(New ListItem("-1", ""))
                End If
                For Each c As StatColumn In mStatColumns.SpecialTeamItems
                    cmbSortBy.Items.Add(New ListItem(c.ColumnName, c.ShortName & " - " & c.LongName))
                Next
            End If

            ' These defaults match the filter values set just after: ascending direction and the
            ' first entry, whose value is -1.
            cmbSortDirection.SelectedItem = "Ascending"
            cmbSortBy.SelectedIndex = 0

            mStatViewFilter.SortAscending = True
            mStatViewFilter.SortString = "-1"

            SortByPanel.Visible = True

        Else
            SortByPanel.Visible = False

        End If

        ' When the button is hidden, nothing in this class raises FilterChanged.
        If mShowRefreshButton = True Then
            btnRefresh.Visible = True
        Else
            btnRefresh.Visible = False
        End If

        ' From here on, the selection handlers start writing into the filter.
        Loaded = True

    End Sub

    Private Sub FlowLayoutPanel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Filter_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Filter_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Keeps the flow panel filling the whole control as it is resized.
        FilterFlowBox.Size = Me.Size

    End Sub

    Private Sub cmbPlayers_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbPlayers.SelectionChangeCommitted
        If Loaded = True Then
            ' Only a different ID is written. Choosing <All> gives back -1, the no-filter value.
            If cmbPlayers.SelectedValue <> mStatViewFilter.PlayerID Then
                mStatViewFilter.PlayerID = cmbPlayers.SelectedValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the player handler, writing GameID instead.
    ''' </summary>
    Private Sub cmbGames_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbGames.SelectionChangeCommitted
        If Loaded = True Then
            If mStatViewFilter.GameID <> cmbGames.SelectedValue Then
                mStatViewFilter.GameID = cmbGames.SelectedValue
            End If
        End If
    End Sub

    Private Sub cmbOpponents_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbOpponents.SelectionChangeCommitted
        If Loaded = True Then
            If mStatViewFilter.OpponentID <> cmbOpponents.SelectedValue Then
                mStatViewFilter.OpponentID = cmbOpponents.SelectedValue
            End If
        End If
    End Sub

    Private Sub cmbSeasons_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbSeasons.SelectionChangeCommitted
        If Loaded = True Then
            If mStatViewFilter.SeasonID <> cmbSeasons.SelectedValue Then
                mStatViewFilter.SeasonID = cmbSeasons.SelectedValue
            End If
        End If
    End Sub

    Private Sub cmbLocations_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbLocations.SelectionChangeCommitted
        If Loaded = True Then
            If mStatViewFilter.LocationID <> cmbLocations.SelectedValue Then
                mStatViewFilter.LocationID = cmbLocations.SelectedValue
            End If
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Runs without the Loaded check, so it also fires while ShowFilter assigns the pickers;
        ' ShowFilter then writes the same values into the filter itself.
        mStatViewFilter.BeginDate = DateTimePicker1.Value
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        mStatViewFilter.EndDate = DateTimePicker2.Value
    End Sub

    Private Sub cmbGroupBy_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbGroupBy.SelectionChangeCommitted
        If Loaded = True Then
            SetGroupBy()
        End If
    End Sub

    ''' <summary>
    ''' Maps the group-by text to the filter's GroupBy value, with any text not listed giving None.
    ''' It then refreshes the first sort entry to show the new grouping.
    ''' </summary>
    Private Sub SetGroupBy()

        Select Case cmbGroupBy.Text
            Case "Game"
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByGame
            Case "Location"
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByLocation
            Case "Opponent"
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByOpponent
            Case "Player"
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByPlayer
            Case "Season"
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.BySeason
            Case Else
                mStatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.None
        End Select

        ' Index 0 is replaced with an entry for the current grouping and reselected if it was
        ' selected before, so the box keeps showing the grouping entry. SortString needs no update
        ' because the new entry also has the value -1.
        If cmbSortBy.Items.Count > 0 Then
            Dim setFirstIndex As Boolean = False
            cmbSortBy.SuspendLayout()
            If Me.cmbSortBy.SelectedIndex = 0 Then setFirstIndex = True
            cmbSortBy.Items.RemoveAt(0)
            cmbSortBy.Items.Insert(0, New ListItem("-1", Me.cmbGroupBy.Text))
            If setFirstIndex = True Then
                cmbSortBy.SelectedIndex = 0
            End If
            cmbSortBy.ResumeLayout()
        End If
    End Sub

    Private Sub FilterFlowBox_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles FilterFlowBox.Paint

    End Sub

    ''' <summary>
    ''' Publishes the changes gathered in StatViewFilter since ShowFilter ran.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        RaiseEvent FilterChanged()
    End Sub

    Private Sub cmbSortBy_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbSortBy.SelectedIndexChanged

    End Sub

    Private Sub cmbSortBy_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbSortBy.SelectionChangeCommitted
        If Me.Loaded = True Then
            ' SelectedItem is cast to ListItem because the items were added directly rather than
            ' through a data source. Its Value, a column name or -1, becomes SortString.
            mStatViewFilter.SortString = CType(cmbSortBy.SelectedItem, ListItem).Value
        End If
    End Sub

    Private Sub cmbSortDirection_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbSortDirection.SelectedIndexChanged

    End Sub

    Private Sub cmbSortDirection_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmbSortDirection.SelectionChangeCommitted
        If Me.Loaded Then
            ' Any item other than "Ascending" selects descending order.
            If cmbSortDirection.SelectedItem = "Ascending" Then
                mStatViewFilter.SortAscending = True
            Else
                mStatViewFilter.SortAscending = False
            End If
        End If
    End Sub
End Class
