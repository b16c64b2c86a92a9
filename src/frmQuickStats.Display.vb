' Fills a quick statistics window from one stat record and lets the user switch between offense,
' defense and special teams views. GetStats reads every value from mCurrentStat inside one With
' block and writes it to its label: counts as they come, and averages, percentages and ratings
' with one decimal. The IChildForm members let a child form manager host the window. The manager
' is kept in mChildFormManager, the caption doubles as the display name, and the form asks for a
' single instance with no tool strip of its own. The offense, defense and special teams buttons
' each hand themselves to ShowDataGridPanel.
Partial Public Class frmQuickStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm


    ''' <summary>
    ''' Needs mCurrentStat to hold the record to show, because every label is read straight from it.
    ''' Calling it again overwrites these labels with whatever the record holds at that moment.
    ''' </summary>
    Private Sub GetStats()
        With mCurrentStat
            ' Plain values go to Text through Visual Basic's own conversion with no formatting, so
            ' a total of 1200 yards shows as 1200.
            lblOffPen.Text = .Pen
            lblOffPenYds.Text = .PenYds
            lblOffYds.Text = .Yds
            lblOffPts.Text = .Pts

            lblPassAtt.Text = .PassAtt
            lblPassComp.Text = .PassComp
            lblPassYds.Text = .PassYds
            lblPassTD.Text = .PassTD
            lblPassInt.Text = .PassINT
            lblPassSacks.Text = .PassSck
            lblPassYL.Text = .PassYL
            lblPassLong.Text = .PassLong
            lblPassFD.Text = .PassFD
            lblPassPAT.Text = .PassPAT
            ' N1 rounds to one decimal place and adds the current culture's group separators.
            ' Under an English culture, 1234.56 shows as 1,234.6 and 62.5 stays 62.5.
            lblPassPct.Text = .PassPct.ToString("N1")
            lblPassYPG.Text = .PassYPG.ToString("N1")
            lblPassYPA.Text = .PassYPA.ToString("N1")
            lblPassRating.Text = .PassRating.ToString("N1")
            lblPassEff.Text = .PassEff.ToString("N1")

            lblRushYds.Text = .RushYds
            lblRushAtt.Text = .RushAtt
            lblRushTD.Text = .RushTD
            lblRushLong.Text = .RushLong
            lblRushFD.Text = .RushFD
            lblRushPAT.Text = .RushPAT
            lblRushFum.Text = .RushFum
            lblRushLost.Text = .RushLost
            lblRushYPG.Text = .RushYPG.ToString("N1")
            lblRushYPA.Text = .RushYPA.ToString("N1")

            lblRecRec.Text = .RecRec
            lblRecYds.Text = .RecYds
            lblRecLong.Text = .RecLong
            lblRecYAC.Text = .RecYAC
            lblRecTD.Text = .RecTD
            lblRecDrops.Text = .RecDrops
            lblRecAtt.Text = .RecAtt
            lblRecFD.Text = .RecFD
            lblRecPAT.Text = .RecPAT
            lblRecYPC.Text = .RecYPC.ToString("N1")
            lblRecYPG.Text = .RecYPG.ToString("N1")

            lblDefSolo.Text = .DefSolo
            lblDefAst.Text = .DefAst
            ' Sacks are the one defensive count formatted with N1, so 3 displays as 3.0 and 2.5 as
            ' 2.5.
            lblDefSacks.Text = .DefSack.ToString("N1")
            lblDefTFL.Text = .DefTFL
            lblDefInt.Text = .DefInt
            lblDefIntYds.Text = .DefIntYds
            lblDefIntTD.Text = .DefIntTD
            lblDefFF.Text = .DefFF
            lblDefFR.Text = .DefFR
            lblDefFRY.Text = .DefFRY
            lblDefFRTD.Text = .DefFRTD
            lblDefPEn.Text = .DefPen
            lblDefPenYds.Text = .DefPenYds
            lblDefTkl.Text = .DefTkl

            lblSTKR.Text = .STKR
            lblSTKRYds.Text = .STKRYds
            lblSTKRLong.Text = .STKRLong

            lblSTPR.Text = .STPR
            lblSTPRYds.Text = .STPRYds
            lblSTPRFC.Text = .STPRFC
            lblSTPRLong.Text = .STPRLong

            lblSTPunts.Text = .STPunts
            lblSTPuntLong.Text = .STPuntLong
            lblSTPuntYds.Text = .STPuntYds
            lblSTPuntI20.Text = .STPuntI20
            lblSTPen.Text = .STPen
            lblSTPenYds.Text = .STPenYds

            lblSTFGBlk.Text = .STFGB
            lblSTBlkKck.Text = .STBK
            lblSTFGA.Text = .STFGA
            lblSTFG.Text = .STFGM
            lblSTFGLong.Text = .STFGLong

            lblSTPATAtt.Text = .STPATAtt
            lblSTPAT.Text = .STPAT
            lblSTKRAvg.Text = .STKRAvg.ToString("N1")
            lblSTPRAvg.Text = .STPRAvg.ToString("N1")
            lblSTPuntAvg.Text = .STPuntAvg.ToString("N1")
            lblSTFGPct.Text = .STFGPct.ToString("N1")

            lblSTKO.Text = .STKO
            lblSTKOYds.Text = .STKOYds
            lblSTKOAvg.Text = .STKOAvg.ToString("N1")

            ' One games-played value feeds the offense, defense and special teams labels, so all
            ' three views show the same game count.
            lblOffG.Text = .G
            lblDefG.Text = .G
            lblSTG.Text = .G
        End With
    End Sub

    'Child Form Manager

    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            ' Tells the hosting manager that this window should exist only once at a time.
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            ' Returns whatever manager was last assigned. It stays Nothing until a host sets it.
            Return mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            ' The caption is the name the host sees, so changing Me.Text also changes DisplayName.
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            ' No multiple-instance name is supplied, which fits AllowMultiple being False.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' IChildForm.Item: True when formName is this form's MultipleFormName, so a second request
    ''' brings this window to the front.
    ''' </summary>
    ReadOnly Property MultipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.Item
        Get
            ' The comparison uses Visual Basic's string equality, so it follows the project's
            ' Option Compare setting for case.
            Return formName = MultipleFormName
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            ' Returning Nothing means the form gives the host no tool strip to merge or show.
            Return Nothing
        End Get
    End Property

    Private Sub KryptonGroup1_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonLabel26_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonLabel25_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub OPS_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonLabel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TB_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonLabel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub H_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub KryptonCheckSet1_CheckedButtonChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckSet1.CheckedButtonChanged

    End Sub

    Private Sub lblRecYPC_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles lblRecYPC.Paint

    End Sub

    Private Sub lblRecLong_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles lblRecLong.Paint

    End Sub

    ''' <summary>
    ''' Each view button passes itself rather than a panel, so ShowDataGridPanel works out which
    ''' view to show from the button it receives.
    ''' </summary>
    Private Sub btnOffense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffense.Click
        ShowDataGridPanel(btnOffense)
    End Sub

    Private Sub btnDefense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefense.Click
        ShowDataGridPanel(btnDefense)
    End Sub

    Private Sub btnST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnST.Click
        ShowDataGridPanel(btnST)
    End Sub

    Private Sub KryptonLabel48_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonLabel48.Paint

    End Sub

    Private Sub pnlOffense_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlOffense.Paint

    End Sub

End Class
