' Edits one player's stats for one game, and that game's quarter scores, in a child window
' registered with a ChildFormManager. On load the game and player lists are filled from Games and
' Players. ShowGame then loads a Game into mCurrentGame, and ShowStat loads a Stat for the chosen
' pair into mCurrentStat. UpdateStat copies the boxes back into mCurrentStat and saves it whenever
' the chosen game or player changes and when the form closes; scores are saved each time focus
' leaves a quarter box. Three check boxes turn the offense, defense and special teams boxes on or
' off, and three buttons choose which panel fills the form.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms

Partial Public Class frmGameStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

#Region "Private Methods"
    ''' <summary>
    ''' Copies every stat box back into mCurrentStat and saves it. It does nothing before ShowStat
    ''' has loaded a stat, so it is safe to call from Selection_Changed and FormClosing at any time.
    ''' </summary>
    Private Sub UpdateStat()
        If Not mCurrentStat Is Nothing Then
            With mCurrentStat
                ' The played flags are copied first, but every box below is read whether or not
                ' its group is checked, so values in disabled boxes are still saved.
                .OffPlayed = chkOffPlayed.Checked
                .DefPlayed = chkDefPlayed.Checked
                .STPlayed = chkSTPlayed.Checked

                ' Each box goes through SetValue, so blank or non-numeric text is stored as 0
                ' rather than raising an error.
                SetValue(.Pen, txtPen.Text)
                SetValue(.PenYds, txtPenYds.Text)
                SetValue(.PassAtt, txtPassAtt.Text)
                SetValue(.PassComp, txtPassComp.Text)
                SetValue(.PassYds, txtPassYds.Text)
                SetValue(.PassTD, txtPassTD.Text)
                SetValue(.PassINT, txtPassInt.Text)
                SetValue(.PassSck, txtPassSck.Text)
                SetValue(.PassYL, txtSckYL.Text)
                SetValue(.PassLong, txtPassLong.Text)
                SetValue(.PassFD, txtPassFD.Text)
                SetValue(.PassPAT, txtPassPAT.Text)
                SetValue(.RushYds, txtRushYds.Text)
                SetValue(.RushAtt, txtRushAtt.Text)
                SetValue(.RushTD, txtRushTD.Text)
                SetValue(.RushLong, txtRushLong.Text)
                SetValue(.RushFD, txtRushFD.Text)
                SetValue(.RushPAT, txtRushPAT.Text)
                SetValue(.RushFum, txtRushFum.Text)
                SetValue(.RushLost, txtRushLost.Text)
                SetValue(.RecRec, txtRecRec.Text)
                SetValue(.RecYds, txtRecYds.Text)
                SetValue(.RecLong, txtRecLong.Text)
                SetValue(.RecYAC, txtRecYAC.Text)
                SetValue(.RecTD, txtRecTD.Text)
                SetValue(.RecDrops, txtRecDrops.Text)
                SetValue(.RecAtt, txtRecAtt.Text)
                SetValue(.RecFD, txtRecFD.Text)
                SetValue(.RecPAT, txtRecPAT.Text)
                SetValue(.DefSolo, txtDefSolo.Text)
                SetValue(.DefAst, txtDefAst.Text)
                ' Sacks are split over two controls: the whole part is typed in txtDefSacks and
                ' the tenths digit is picked in cmbDefSacks. For example, "3" and "5" give 3 + 5 /
                ' 10 = 3.5; a blank combo adds 0.
                .DefSack = GetSingleValue(txtDefSacks.Text) + CSng(GetSingleValue(cmbDefSacks.Text) / 10)
                SetValue(.DefTFL, txtDefTFL.Text)
                SetValue(.DefInt, txtDefInt.Text)
                SetValue(.DefIntYds, txtDefIntYds.Text)
                SetValue(.DefIntTD, txtDefIntTD.Text)
                SetValue(.DefFF, txtDefFF.Text)
                SetValue(.DefFR, txtDefFR.Text)
                SetValue(.DefFRY, txtDefFumRecYds.Text)
                SetValue(.DefFRTD, txtDefFumRecTD.Text)
                SetValue(.DefPen, txtDefPen.Text)
                SetValue(.DefPenYds, txtDefPenYds.Text)
                SetValue(.STKR, txtSTKR.Text)
                SetValue(.STKRYds, txtSTKRYds.Text)
                SetValue(.STKRLong, txtSTKRLong.Text)
                SetValue(.STPR, txtSTPR.Text)
                SetValue(.STPRYds, txtSTPRYds.Text)
                SetValue(.STPRFC, txtSTPRFC.Text)
                SetValue(.STPRLong, txtSTPRLong.Text)
                SetValue(.STPunts, txtSTPunts.Text)
                SetValue(.STPuntLong, txtSTPuntLong.Text)
                SetValue(.STPuntYds, txtSTPuntYds.Text)
                SetValue(.STPuntI20, txtSTPuntI20.Text)
                SetValue(.STPen, txtSTPen.Text)
                SetValue(.STPenYds, txtSTPenYds.Text)
                SetValue(.STFGBlk, txtSTFGBlk.Text)
                SetValue(.STBK, txtSTBK.Text)
                SetValue(.STFGA, txtSTFGAtt.Text)
                SetValue(.STFGM, txtSTFGM.Text)
                SetValue(.STFGLong, txtSTFGLong.Text)
                SetValue(.STPATAtt, txtSTPATAtt.Text)
                SetValue(.STPAT, txtSTPAT.Text)
                SetValue(.STKO, txtSTKO.Text)
                SetValue(.STKOYds, txtSTKOYds.Text)

                ' Update runs only after every field has been set, so it sees the full set of
                ' edits in one call.
                .Update()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Loads the stat for the selected game and player and fills every box from it. Nothing happens
    ''' unless both lists have a selection, which leaves mCurrentStat as Nothing when either list is
    ''' empty.
    ''' </summary>
    Private Sub ShowStat()
        If Not cmbPlayer.SelectedIndex = -1 And Not cmbGame.SelectedIndex = -1 Then
            ' The raw SelectedValue of each list is passed here; these are the IDs taken from the
            ' ListItems built in Load.
            mCurrentStat = New Stat(cmbGame.SelectedValue, cmbPlayer.SelectedValue, DBConnection)
            With mCurrentStat
                txtPen.Text = .Pen
                txtPenYds.Text = .PenYds
                txtPassAtt.Text = .PassAtt
                txtPassComp.Text = .PassComp
                txtPassYds.Text = .PassYds
                txtPassTD.Text = .PassTD
                txtPassInt.Text = .PassINT
                txtPassSck.Text = .PassSck
                txtSckYL.Text = .PassYL
                txtPassLong.Text = .PassLong
                txtPassFD.Text = .PassFD
                txtPassPAT.Text = .PassPAT
                txtRushYds.Text = .RushYds
                txtRushAtt.Text = .RushAtt
                txtRushTD.Text = .RushTD
                txtRushLong.Text = .RushLong
                txtRushFD.Text = .RushFD
                txtRushPAT.Text = .RushPAT
                txtRushFum.Text = .RushFum
                txtRushLost.Text = .RushLost
                txtRecRec.Text = .RecRec
                txtRecYds.Text = .RecYds
                txtRecLong.Text = .RecLong
                txtRecYAC.Text = .RecYAC
                txtRecTD.Text = .RecTD
                txtRecDrops.Text = .RecDrops
                txtRecAtt.Text = .RecAtt
                txtRecFD.Text = .RecFD
                txtRecPAT.Text = .RecPAT
                txtDefSolo.Text = .DefSolo
                txtDefAst.Text = .DefAst
                ' Reverses the split made in UpdateStat: 3.5 shows "3" in the text box, and the
                ' leftover 0.5 selects "5" below.
                txtDefSacks.Text = System.Math.Floor(.DefSack)
                ' Only an exact half is shown as "5". Any other leftover, such as 0.25, shows "0",
                ' so saving again would drop it.
                If .DefSack - System.Math.Floor(.DefSack) = 0.5 Then
                    cmbDefSacks.Text = "5"
                Else
                    cmbDefSacks.Text = "0"
                End If
                txtDefTFL.Text = .DefTFL
                txtDefInt.Text = .DefInt
                txtDefIntYds.Text = .DefIntYds
                txtDefIntTD.Text = .DefIntTD
                txtDefFF.Text = .DefFF
                txtDefFR.Text = .DefFR
                txtDefFumRecYds.Text = .DefFRY
                txtDefFumRecTD.Text = .DefFRTD
                txtDefPen.Text = .DefPen
                txtDefPenYds.Text = .DefPenYds
                txtSTKR.Text = .STKR
                txtSTKRYds.Text = .STKRYds
                txtSTKRLong.Text = .STKRLong
                txtSTPR.Text = .STPR
                txtSTPRYds.Text = .STPRYds
                txtSTPRFC.Text = .STPRFC
                txtSTPRLong.Text = .STPRLong
                txtSTPunts.Text = .STPunts
                txtSTPuntLong.Text = .STPuntLong
                txtSTPuntYds.Text = .STPuntYds
                txtSTPuntI20.Text = .STPuntI20
                txtSTPen.Text = .STPen
                txtSTPenYds.Text = .STPenYds
                txtSTFGBlk.Text = .STFGBlk
                txtSTBK.Text = .STBK
                txtSTFGAtt.Text = .STFGA
                txtSTFGM.Text = .STFGM
                txtSTFGLong.Text = .STFGLong
                txtSTPATAtt.Text = .STPATAtt
                txtSTPAT.Text = .STPAT
                txtSTKO.Text = .STKO
                txtSTKOYds.Text = .STKOYds
                chkOffPlayed.Checked = .OffPlayed
                chkDefPlayed.Checked = .DefPlayed
                chkSTPlayed.Checked = .STPlayed
                ' Records which player and game this stat belongs to. Selection_Changed compares
                ' these IDs to spot a real change, and they stay with the object, so UpdateStat
                ' saves under the old pair even after the lists have moved on.
                .PlayerID = cmbPlayer.SelectedValue
                .GameID = cmbGame.SelectedValue
            End With
        End If
    End Sub

    ''' <summary>
    ''' A box's number into a stat; a blank box is 0.
    ''' </summary>
    Private Sub SetValue(ByRef field As Integer, ByVal text As String)
        ' CInt rounds halves to the even neighbour, so "2.5" becomes 2 and "3.5" becomes 4.
        field = CInt(GetSingleValue(text))
    End Sub

    ''' <summary>
    ''' Val reads only the leading number in the text: "12abc" gives 12, while "" and "abc" give 0.
    ''' It always uses "." as the decimal point, whatever the culture.
    ''' </summary>
    Private Function GetSingleValue(ByVal text As String) As Single
        Return CSng(Val(text))
    End Function

    ''' <summary>
    ''' Loads the chosen game and shows its quarter and overtime scores with each side's total.
    ''' </summary>
    Private Sub ShowGame()
        ' With no game selected, the previous mCurrentGame and the boxes are left as they were.
        If cmbGame.SelectedIndex <> -1 Then
            mCurrentGame = New Game(CInt(cmbGame.SelectedValue), DBConnection)
            With mCurrentGame
                txtVisitor1.Text = .Visitor1
                txtVisitor2.Text = .Visitor2
                txtVisitor3.Text = .Visitor3
                txtVisitor4.Text = .Visitor4
                txtVisitorOT.Text = .VisitorOT
                txtHome1.Text = .Home1
                txtHome2.Text = .Home2
                txtHome3.Text = .Home3
                txtHome4.Text = .Home4
                txtHomeOT.Text = .HomeOT
                ' The total is the sum of the four quarters and overtime, for example 7 + 3 + 0 +
                ' 14 + 0 = 24.
                lblVisitorScore.Text = .Visitor1 + .Visitor2 + .Visitor3 + .Visitor4 + .VisitorOT
                lblHomeScore.Text = .Home1 + .Home2 + .Home3 + .Home4 + .HomeOT
            End With
        End If
    End Sub

    ''' <summary>
    ''' Saves the visitor quarters and overtime on the game and shows their total.
    ''' </summary>
    Private Sub UpdateVisitorScore()
        ' mCurrentGame must already be set; both Leave handlers and FormClosing check it before
        ' calling here.
        With mCurrentGame
            ' Boxes are read with Val, so a box still holding text that is not a number counts as
            ' 0 here.
            .Visitor1 = GetSingleValue(txtVisitor1.Text)
            .Visitor2 = GetSingleValue(txtVisitor2.Text)
            .Visitor3 = GetSingleValue(txtVisitor3.Text)
            .Visitor4 = GetSingleValue(txtVisitor4.Text)
            .VisitorOT = GetSingleValue(txtVisitorOT.Text)
            .Update()
            ' The label is refreshed from the stored values after Update, so it shows what was
            ' saved rather than the raw text.
            lblVisitorScore.Text = .Visitor1 + .Visitor2 + .Visitor3 + .Visitor4 + .VisitorOT
        End With
    End Sub

    ''' <summary>
    ''' Mirror of UpdateVisitorScore for the home side: it reads the five home boxes with Val, saves
    ''' through Update and shows their sum in lblHomeScore.
    ''' </summary>
    Private Sub UpdateHomeScore()
        With mCurrentGame
            .Home1 = GetSingleValue(txtHome1.Text)
            .Home2 = GetSingleValue(txtHome2.Text)
            .Home3 = GetSingleValue(txtHome3.Text)
            .Home4 = GetSingleValue(txtHome4.Text)
            .HomeOT = GetSingleValue(txtHomeOT.Text)
            .Update()
            lblHomeScore.Text = .Home1 + .Home2 + .Home3 + .Home4 + .HomeOT
        End With
    End Sub

#End Region

#Region "Load, choices and closing"
    ''' <summary>
    ''' Lists the games (date, vs. or @, opponent) and the players, shows the first of each with
    ''' the offense panel.
    ''' </summary>
    Private Sub frmGameStats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each ListItem holds an ID as its Value and a text as its Display; the list boxes use
        ' these member names below.
        Dim games As New Games(DBConnection)
        games.GetObjects()
        Dim gameList As New List(Of ListItem)
        ' A null Items leaves the list empty, and ShowGame and ShowStat then do nothing because
        ' SelectedIndex stays -1.
        If games.Items IsNot Nothing Then
            For Each game As Game In games.Items
                gameList.Add(New ListItem(game.ID, game.GameDate.ToShortDateString & " " & IIf(game.HomeTeam = True, "vs.", "@") & " " & game.OpponentName))
            Next
        End If
        ' DisplayMember and ValueMember are set before DataSource, so the binding uses them from
        ' the start.
        cmbGame.DisplayMember = "Display"
        cmbGame.ValueMember = "Value"
        cmbGame.DataSource = gameList

        Dim players As New Players(DBConnection)
        players.GetObjects()
        Dim playerList As New List(Of ListItem)
        If players.Items IsNot Nothing Then
            For Each player As Player In players.Items
                playerList.Add(New ListItem(player.ID, player.FirstName & " " & player.LastName))
            Next
        End If
        cmbPlayer.DisplayMember = "Display"
        cmbPlayer.ValueMember = "Value"
        ' Binding can raise SelectedIndexChanged on cmbPlayer, but Selection_Changed exits at once
        ' because no stat has been loaded yet.
        cmbPlayer.DataSource = playerList

        ShowDataGridPanel(btnOffense)
        ' The game is loaded before the stat, so mCurrentGame exists by the time Selection_Changed
        ' compares its ID.
        ShowGame()
        ShowStat()
        ' The boxes start enabled; these bring them in line with the played boxes just shown.
        chkOffPlayed_CheckedChanged(chkOffPlayed, EventArgs.Empty)
        ' Calling the handlers directly matters because CheckedChanged does not fire when ShowStat
        ' sets a box to the value it already had.
        chkDefPlayed_CheckedChanged(chkDefPlayed, EventArgs.Empty)
        chkSTPlayed_CheckedChanged(chkSTPlayed, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A new game or player: the stat being edited is saved to the game and player it was loaded
    ''' for, then the new choice is shown. A choice already shown (the player box raises two events
    ''' for one pick) changes nothing.
    ''' </summary>
    Private Sub Selection_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGame.SelectionChangeCommitted, cmbPlayer.SelectionChangeCommitted, cmbPlayer.SelectedIndexChanged
        ' Any empty list, or no stat loaded yet, means there is nothing to save or show.
        If mCurrentStat Is Nothing OrElse cmbGame.SelectedIndex = -1 OrElse cmbPlayer.SelectedIndex = -1 Then Exit Sub
        ' Comparing against the IDs stored in ShowStat stops the second event from one pick from
        ' saving and reloading the same stat twice.
        If mCurrentStat.GameID = CInt(cmbGame.SelectedValue) AndAlso mCurrentStat.PlayerID = CInt(cmbPlayer.SelectedValue) Then Exit Sub
        ' Saving must happen before ShowStat, which replaces mCurrentStat and overwrites the boxes
        ' with the new stat's values.
        UpdateStat()
        ' The game and its scores are reloaded only when the game itself changed; a new player
        ' alone keeps the current game.
        If mCurrentGame.ID <> CInt(cmbGame.SelectedValue) Then ShowGame()
        ShowStat()
    End Sub

    ''' <summary>
    ''' Saves pending edits before the window goes away, then takes the form off the manager's list.
    ''' mChildFormManager must have been set through ChildFormManager before this runs.
    ''' </summary>
    Private Sub frmGameStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UpdateStat()
        ' A score typed just before closing has had no Leave to save it.
        If mCurrentGame IsNot Nothing Then
            UpdateVisitorScore()
            UpdateHomeScore()
        End If
        mChildFormManager.RemoveFormFromList(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Does nothing; edits in this box reach the stat only through UpdateStat.
    ''' </summary>
    Private Sub txtRecYAC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecYAC.TextChanged
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The score for this box is checked and saved by VisitorQuarterLeave, which also handles
    ''' txtVisitor1.Leave.
    ''' </summary>
    Private Sub txtVisitor1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVisitor1.Leave
    End Sub

    Private Sub txtVisitor1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVisitor1.Validated
    End Sub


#Region "Button Menu Controls"
    ''' <summary>
    ''' Shows the panel that goes with the given button, docked to fill and brought to the front,
    ''' and hides the other two, so exactly one of the three panels is visible. Any other button
    ''' changes nothing.
    ''' </summary>
    Private Sub ShowDataGridPanel(ByVal btn As KryptonCheckButton)
        If btn Is btnOffense Then
            pnlOffense.Dock = DockStyle.Fill
            pnlOffense.Visible = True
            pnlOffense.BringToFront()
            pnlDefense.Visible = False
            pnlST.Visible = False
        ElseIf btn Is btnDefense Then
            pnlDefense.Dock = DockStyle.Fill
            pnlDefense.Visible = True
            pnlDefense.BringToFront()
            pnlOffense.Visible = False
            pnlST.Visible = False
        ElseIf btn Is btnST Then
            pnlST.Dock = DockStyle.Fill
            pnlST.Visible = True
            pnlST.BringToFront()
            pnlOffense.Visible = False
            pnlDefense.Visible = False
        End If
    End Sub
    Private Sub btnOffense_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOffense.Click
        ShowDataGridPanel(btnOffense)
    End Sub

    Private Sub btnSpecialTeams_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnST.Click
        ShowDataGridPanel(btnST)
    End Sub
#End Region

#Region "IChildForm"
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            ' Only one stats window is allowed at a time.
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            ' The window's caption serves as its name in the manager.
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' IChildForm.Item: True when formName is this form's MultipleFormName, so a second request
    ''' brings this window to the front.
    ''' </summary>
    Public ReadOnly Property MultipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.Item
        Get
            ' MultipleFormName is Nothing, and VB string equality treats Nothing as an empty
            ' string, so this is True only when formName is Nothing or "".
            Return formName = MultipleFormName
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            ' The form supplies no tool strip of its own.
            Return Nothing
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Does nothing; kick returns are saved with the rest of the stat by UpdateStat.
    ''' </summary>
    Private Sub txtSTKR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTKR.TextChanged

    End Sub

    ''' <summary>
    ''' Does nothing; the sack value is rebuilt from this box and cmbDefSacks in UpdateStat.
    ''' </summary>
    Private Sub txtDefSacks_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDefSacks.TextChanged

    End Sub

    Private Sub txtRecDrops_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecDrops.TextChanged

    End Sub

    Private Sub KryptonLabel31_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#Region "Done_Update"
    ''' <summary>
    ''' Runs when focus leaves any of the visitor quarter or overtime boxes. It does nothing until a
    ''' game is loaded.
    ''' </summary>
    Private Sub VisitorQuarterLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVisitor1.Leave, txtVisitor2.Leave, txtVisitor3.Leave, txtVisitor4.Leave, txtVisitorOT.Leave
        ' Checks only the box that lost focus; the save below then rereads all five visitor boxes.
        If Not mCurrentGame Is Nothing Then
            Dim QuarterValue As Integer
            Dim QuarterControl As TextBox
            QuarterControl = CType(sender, TextBox)
            Try
                ' A blank box is rewritten as "0", so the boxes always show the number that was
                ' stored.
                If QuarterControl.Text.Trim = "" Then
                    QuarterValue = 0
                    QuarterControl.Text = QuarterValue
                Else
                    ' Assigning text to an Integer converts it and throws on non-numeric text such
                    ' as "x", which lands in the Catch below. Text with a decimal point is rounded
                    ' rather than rejected.
                    QuarterValue = QuarterControl.Text
                End If
            Catch ex As Exception
                MsgBox("Error! Quarter values must be a number.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                QuarterControl.SelectAll()
                ' Focus goes back to the bad box and the method exits before UpdateVisitorScore,
                ' so nothing is saved until the text is a number.
                QuarterControl.Focus()
                Exit Sub
            End Try
            UpdateVisitorScore()
        End If
    End Sub

    ''' <summary>
    ''' Same rules as VisitorQuarterLeave, applied to the home quarter and overtime boxes and ending
    ''' in UpdateHomeScore.
    ''' </summary>
    Private Sub HomeQuarterLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHome1.Leave, txtHome2.Leave, txtHome3.Leave, txtHome4.Leave, txtHomeOT.Leave
        ' Same checks as VisitorQuarterLeave: blank becomes "0", non-numeric text shows an error
        ' and returns focus without saving, and a valid number saves all five home boxes.
        If Not mCurrentGame Is Nothing Then
            Dim QuarterValue As Integer
            Dim QuarterControl As TextBox
            QuarterControl = CType(sender, TextBox)
            Try
                If QuarterControl.Text.Trim = "" Then
                    QuarterValue = 0
                    QuarterControl.Text = QuarterValue
                Else
                    ' Non-numeric text throws here on conversion, which routes to the message in
                    ' the Catch.
                    QuarterValue = QuarterControl.Text
                End If
            Catch ex As Exception
                MsgBox("Error! Quarter values must be a number.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                QuarterControl.SelectAll()
                QuarterControl.Focus()
                Exit Sub
            End Try
            ' Reached only after the box holds a number or was reset to "0".
            UpdateHomeScore()
        End If
    End Sub

#End Region

    Private Sub btnDefense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefense.Click
        ' Uses the same panel switch as the other two buttons.
        ShowDataGridPanel(btnDefense)
    End Sub

#Region "CheckBoxes Checked or not"
    ''' <summary>
    ''' Enables or disables all offense boxes, including the team penalty boxes, from the check box.
    ''' A disabled box keeps its text, and UpdateStat still saves it.
    ''' </summary>
    Private Sub chkOffPlayed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOffPlayed.CheckedChanged
        If chkOffPlayed.Checked Then
            txtPen.Enabled = True
            txtPenYds.Enabled = True
            txtPassAtt.Enabled = True
            txtPassComp.Enabled = True
            txtPassYds.Enabled = True
            txtPassTD.Enabled = True
            txtPassInt.Enabled = True
            txtPassSck.Enabled = True
            txtSckYL.Enabled = True
            txtPassLong.Enabled = True
            txtPassFD.Enabled = True
            txtPassPAT.Enabled = True
            txtRushYds.Enabled = True
            txtRushAtt.Enabled = True
            txtRushTD.Enabled = True
            txtRushLong.Enabled = True
            txtRushFD.Enabled = True
            txtRushPAT.Enabled = True
            txtRushFum.Enabled = True
            txtRushLost.Enabled = True
            txtRecRec.Enabled = True
            txtRecYds.Enabled = True
            txtRecLong.Enabled = True
            txtRecYAC.Enabled = True
            txtRecTD.Enabled = True
            txtRecDrops.Enabled = True
            txtRecAtt.Enabled = True
            txtRecFD.Enabled = True
            txtRecPAT.Enabled = True
        Else
            txtPen.Enabled = False
            txtPenYds.Enabled = False
            txtPassAtt.Enabled = False
            txtPassComp.Enabled = False
            txtPassYds.Enabled = False
            txtPassTD.Enabled = False
            txtPassInt.Enabled = False
            txtPassSck.Enabled = False
            txtSckYL.Enabled = False
            txtPassLong.Enabled = False
            txtPassFD.Enabled = False
            txtPassPAT.Enabled = False
            txtRushYds.Enabled = False
            txtRushAtt.Enabled = False
            txtRushTD.Enabled = False
            txtRushLong.Enabled = False
            txtRushFD.Enabled = False
            txtRushPAT.Enabled = False
            txtRushFum.Enabled = False
            txtRushLost.Enabled = False
            txtRecRec.Enabled = False
            txtRecYds.Enabled = False
            txtRecLong.Enabled = False
            txtRecYAC.Enabled = False
            txtRecTD.Enabled = False
            txtRecDrops.Enabled = False
            txtRecAtt.Enabled = False
            txtRecFD.Enabled = False
            txtRecPAT.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables the defense boxes, including the tenths combo used for half sacks.
    ''' </summary>
    Private Sub chkDefPlayed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDefPlayed.CheckedChanged
        If chkDefPlayed.Checked Then
            txtDefSolo.Enabled = True
            txtDefAst.Enabled = True
            txtDefSacks.Enabled = True
            cmbDefSacks.Enabled = True
            txtDefTFL.Enabled = True
            txtDefInt.Enabled = True
            txtDefIntYds.Enabled = True
            txtDefIntTD.Enabled = True
            txtDefFF.Enabled = True
            txtDefFR.Enabled = True
            txtDefFumRecYds.Enabled = True
            txtDefFumRecTD.Enabled = True
            txtDefPen.Enabled = True
            txtDefPenYds.Enabled = True
        Else
            txtDefSolo.Enabled = False
            txtDefAst.Enabled = False
            txtDefSacks.Enabled = False
            cmbDefSacks.Enabled = False
            txtDefTFL.Enabled = False
            txtDefInt.Enabled = False
            txtDefIntYds.Enabled = False
            txtDefIntTD.Enabled = False
            txtDefFF.Enabled = False
            txtDefFR.Enabled = False
            txtDefFumRecYds.Enabled = False
            txtDefFumRecTD.Enabled = False
            txtDefPen.Enabled = False
            txtDefPenYds.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables the special teams boxes: returns, punts, field goals, extra points and
    ''' kickoffs.
    ''' </summary>
    Private Sub chkSTPlayed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSTPlayed.CheckedChanged
        If chkSTPlayed.Checked Then
            txtSTKR.Enabled = True
            txtSTKRYds.Enabled = True
            txtSTKRLong.Enabled = True
            txtSTPR.Enabled = True
            txtSTPRYds.Enabled = True
            txtSTPRFC.Enabled = True
            txtSTPRLong.Enabled = True
            txtSTPunts.Enabled = True
            txtSTPuntLong.Enabled = True
            txtSTPuntYds.Enabled = True
            txtSTPuntI20.Enabled = True
            txtSTPen.Enabled = True
            txtSTPenYds.Enabled = True
            txtSTFGBlk.Enabled = True
            txtSTBK.Enabled = True
            txtSTFGAtt.Enabled = True
            txtSTFGM.Enabled = True
            txtSTFGLong.Enabled = True
            txtSTPATAtt.Enabled = True
            txtSTPAT.Enabled = True
            txtSTKO.Enabled = True
            txtSTKOYds.Enabled = True
        Else
            txtSTKR.Enabled = False
            txtSTKRYds.Enabled = False
            txtSTKRLong.Enabled = False
            txtSTPR.Enabled = False
            txtSTPRYds.Enabled = False
            txtSTPRFC.Enabled = False
            txtSTPRLong.Enabled = False
            txtSTPunts.Enabled = False
            txtSTPuntLong.Enabled = False
            txtSTPuntYds.Enabled = False
            txtSTPuntI20.Enabled = False
            txtSTPen.Enabled = False
            txtSTPenYds.Enabled = False
            txtSTFGBlk.Enabled = False
            txtSTBK.Enabled = False
            txtSTFGAtt.Enabled = False
            txtSTFGM.Enabled = False
            txtSTFGLong.Enabled = False
            txtSTPATAtt.Enabled = False
            txtSTPAT.Enabled = False
            txtSTKO.Enabled = False
            txtSTKOYds.Enabled = False
        End If

    End Sub
#End Region

    Private Sub KryptonHeader1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Does nothing; the panel paints with its default look.
    ''' </summary>
    Private Sub pnlDefense_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDefense.Paint

    End Sub

    ''' <summary>
    ''' Does nothing; passing touchdowns are saved by UpdateStat.
    ''' </summary>
    Private Sub txtPassTD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassTD.TextChanged

    End Sub

    Private Sub KryptonPanel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Does nothing; receptions are saved by UpdateStat with the other offense boxes.
    ''' </summary>
    Private Sub txtRecRec_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecRec.TextChanged

    End Sub
End Class
