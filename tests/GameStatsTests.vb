Imports System.Reflection
Imports System.Linq

''' <summary>
''' Stats > Game Stats: figures entered for a player in a game, as the window keeps them.
''' </summary>
Public Class GameStatsTests
    ''' <summary>
    ''' The parent window and manager are kept between calls, so OpenWindow(False) opens the window
    ''' again in the same parent after the first one is closed.
    ''' </summary>
    Private mMain As Form
    Private mManager As ChildFormManager

    ''' <summary>
    ''' A team file with players Ann and Bob and two games, and the window opened as the Stats menu
    ''' opens it.
    ''' </summary>
    Private Function OpenWindow(Optional ByVal newFile As Boolean = True) As frmGameStats
        ' With newFile False, no team file, parent or manager is created and the fields from the
        ' last call are reused, so that call must follow one with True in the same test.
        If newFile Then
            Dim conn As VistaDBConnection = NewTeamFile()
            For Each name As String In {"Able", "Baker"}
                Dim p As New Player(conn)
                p.NewPlayer()
                ' The player with last name Able gets first name Ann and the other gets Bob; Ann
                ' is saved first.
                p.FirstName = If(name = "Able", "Ann", "Bob")
                p.LastName = name
                p.Update()
            Next
            ' The two games are a week apart, and both use the same team file connection.
            For Each day As Date In {#9/12/2026#, #9/19/2026#}
                Dim g As New Game(conn)
                g.NewGame()
                g.GameDate = day
                g.Update()
            Next
            mMain = New Form With {.IsMdiContainer = True}
            mMain.Show()
            mManager = New ChildFormManager()
            mManager.Setup(mMain, Nothing)
        End If
        Dim window As New frmGameStats()
        mManager.AddChildForm(window)
        Return window
    End Function

    ''' <summary>
    ''' Reads back the stored stat for the game now selected in the window and the given player id,
    ''' using DBConnection; the tests take 1 for Ann and 2 for Bob, in the order they were saved.
    ''' </summary>
    Private Function SavedStat(ByVal window As frmGameStats, ByVal player As Integer) As Stat
        Return New Stat(CInt(window.cmbGame.SelectedValue), player, DBConnection)
    End Function

    <Fact>
    Public Sub FiguresStayWithTheirPlayerAfterSwitchingAndReopening()
        Dim window As frmGameStats = OpenWindow()
        ' The figures are entered for the first player in the list, Ann, with the offense played
        ' box checked so the field is enabled.
        window.chkOffPlayed.Checked = True
        window.txtPassAtt.Text = "10"
        window.cmbPlayer.SelectedIndex = 1
        ' SelectionChangeCommitted is raised only by a user's choice and not by setting
        ' SelectedIndex in code, so the test raises it by name to act as the user.
        Raise(window.cmbPlayer, "OnSelectionChangeCommitted")
        ' Bob has no stat yet, so his passing attempts show as 0 and not as Ann's 10.
        Assert.Equal("0", window.txtPassAtt.Text)
        window.chkOffPlayed.Checked = True
        window.txtPassAtt.Text = "20"
        ' No event is raised here, yet the later checks show Bob's 20 was saved and Ann's 10
        ' reloaded, so an index change alone also saves and loads.
        window.cmbPlayer.SelectedIndex = 0
        Assert.Equal("10", window.txtPassAtt.Text)
        window.Close()

        ' The window is opened again on the same team file, to show the figures were stored and
        ' not only kept in the window.
        window = OpenWindow(False)
        Assert.Equal("10", window.txtPassAtt.Text)
        window.cmbPlayer.SelectedIndex = 1
        Assert.Equal("20", window.txtPassAtt.Text)
        ' Two rows for two players show that saving the same player and game more than once
        ' updates the row and adds no new one.
        Assert.Equal(2L, CLng(Scalar(DBConnection, "Select count(*) from Stats")))
        window.Close()
    End Sub

    <Fact>
    Public Sub SwitchingGameSavesToTheGameTheFiguresWereEnteredFor()
        Dim window As frmGameStats = OpenWindow()
        ' 55 rushing yards are typed for the first game, with no change of player.
        window.txtRushYds.Text = "55"
        window.cmbGame.SelectedIndex = 1
        ' Switching to the second game shows 0, so the 55 was neither carried over to it nor saved
        ' under it.
        Raise(window.cmbGame, "OnSelectionChangeCommitted")
        Assert.Equal("0", window.txtRushYds.Text)
        window.cmbGame.SelectedIndex = 0
        ' Going back shows 55, so the figures were saved under the game they were typed for.
        Raise(window.cmbGame, "OnSelectionChangeCommitted")
        Assert.Equal("55", window.txtRushYds.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub PlayedBoxesSetTheirFieldsAndTheGamePlayed()
        Dim window As frmGameStats = OpenWindow()
        ' The stat fields stay disabled until a played box for their group is checked.
        Assert.False(window.txtPassAtt.Enabled)
        window.chkOffPlayed.Checked = True
        Assert.True(window.txtPassAtt.Enabled)
        ' The offense box enables only offense fields; the defense and special teams fields stay
        ' disabled.
        Assert.False(window.txtDefSolo.Enabled)
        Assert.False(window.txtSTKR.Enabled)
        window.cmbPlayer.SelectedIndex = 1
        ' Switching player saves Ann's stat with G = 1, because one played box was checked.
        Assert.Equal(1, SavedStat(window, 1).G)
        window.chkSTPlayed.Checked = True
        Assert.True(window.txtSTKR.Enabled)
        ' Checking and then clearing the special teams box leaves Bob with no played box, so his
        ' saved G is 0.
        window.chkSTPlayed.Checked = False
        window.cmbPlayer.SelectedIndex = 0
        Assert.Equal(0, SavedStat(window, 2).G)
        window.Close()
    End Sub

    <Fact>
    Public Sub HalfSacksSaveAndShowBack()
        Dim window As frmGameStats = OpenWindow()
        ' Whole sacks go in the text box and the half in the combo box, so 3 and 5 are stored as
        ' 3.5.
        window.txtDefSacks.Text = "3"
        window.cmbDefSacks.Text = "5"
        window.cmbPlayer.SelectedIndex = 1
        Assert.Equal(3.5!, SavedStat(window, 1).DefSack)
        window.cmbPlayer.SelectedIndex = 0
        ' Switching back splits 3.5 into 3 in the text box and 5 in the combo box.
        Assert.Equal("3", window.txtDefSacks.Text)
        Assert.Equal("5", window.cmbDefSacks.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub QuarterTotalsCountOvertimeAndAreKept()
        Dim window As frmGameStats = OpenWindow()
        window.txtVisitor1.Text = "7"
        ' Leaving a quarter box adds up the totals, so each entry is followed by its Leave event.
        Raise(window.txtVisitor1, "OnLeave")
        window.txtVisitorOT.Text = "3"
        Raise(window.txtVisitorOT, "OnLeave")
        window.txtHome2.Text = ""
        ' An empty quarter box is read as 0, and the box shows 0 after leaving it.
        Raise(window.txtHome2, "OnLeave")
        window.txtHomeOT.Text = "6"
        Raise(window.txtHomeOT, "OnLeave")
        ' The visitor total counts overtime: 7 in the first quarter plus 3 in overtime is 10; the
        ' home total is 6 from overtime alone.
        Assert.Equal("10", window.lblVisitorScore.Text)
        Assert.Equal("6", window.lblHomeScore.Text)
        Assert.Equal("0", window.txtHome2.Text)
        window.Close()

        ' The reopened window still shows the overtime score and the total, so both were stored
        ' with the game.
        window = OpenWindow(False)
        Assert.Equal("3", window.txtVisitorOT.Text)
        Assert.Equal("10", window.lblVisitorScore.Text)

        window.txtVisitor2.Text = "x"
        ' A value that is not a number brings up a message box with this text when the box is
        ' left.
        Assert.Equal("Error! Quarter values must be a number.", AnswerMessage(Sub() Raise(window.txtVisitor2, "OnLeave")))
        ' The bad value is not counted, so the visitor total stays at 10.
        Assert.Equal("10", window.lblVisitorScore.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub AScoreTypedJustBeforeClosingIsSaved()
        Dim window As frmGameStats = OpenWindow()
        ' The game id is read while the window is open, since the row is checked after it closes.
        Dim id As Integer = CInt(window.cmbGame.SelectedValue)
        window.txtVisitorOT.Text = "3"
        ' No Leave event is raised for these boxes, so only the close itself can save them.
        window.txtHome4.Text = "7"
        window.Close()
        ' Both values are read straight from their columns in the Games table.
        Assert.Equal(3L, CLng(Scalar(DBConnection, "Select ga_VisitorOT from Games where ga_id = " & id)))
        Assert.Equal(7L, CLng(Scalar(DBConnection, "Select ga_Home4 from Games where ga_id = " & id)))
    End Sub

    ''' <summary>
    ''' Runs an action that shows a message box, closes the box, and returns its text.
    ''' </summary>
    Private Function AnswerMessage(ByVal action As Action) As String
        ' The result stays Nothing if no matching form is found before the action returns.
        Dim text As String = Nothing
        ' The action blocks while its message box is open, so a timer on the same UI thread,
        ' firing every 200 ms while the box runs its message loop, finds the box and closes it.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           ' The text is taken by reflection as the first non-null
                                           ' private string field of the box that contains an
                                           ' exclamation mark, as the expected error text does.
                                           text = CStr(f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) fi.GetValue(f)).FirstOrDefault(Function(v) v IsNot Nothing AndAlso CStr(v).Contains("!")))
                                           f.Close()
                                           ' The timer is stopped once the box is found, so it
                                           ' cannot close a later box.
                                           timer.Stop()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        Return text
    End Function
End Class
