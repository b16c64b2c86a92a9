''' <summary>
''' The main window: an MDI parent whose menus create and open team files and open the child
''' windows through the ChildFormManager.
''' </summary>
Public Class frmMain
    Private mChildFormManager As ChildFormManager

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared main-form reference is set before anything else in startup runs.
        frmMainForm = Me
        ' These settings stay loaded for the whole session and are written back when the window
        ' closes.
        mAppSettings = AppSettings.OpenSettings()
        getStatColumns()
        GetReports()
        ' The manager is created and set up during Load, before any menu handler can pass it a
        ' child form.
        mChildFormManager = New ChildFormManager()
        mChildFormManager.Setup(Me, KryptonManager1)
        ' Exceptions left unhandled on the UI thread go to Application_ThreadException.
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        mAppSettings.SaveSettings()
    End Sub

    Private Sub mnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNew.Click
        If dlgNew.ShowDialog(Me) = DialogResult.OK Then
            ' Child windows are closed before DBConnection is replaced, because each one was built
            ' with the connection that was open when it was created.
            mChildFormManager.CloseAllChildForms()
            DBConnection = NewDB(dlgNew.FileName)
            ' Enables the Team and Stats menus now that a connection exists.
            SetFileMenus()
        End If
    End Sub

    ''' <summary>
    ''' A file that is missing or of another sport is reported, and the open file stays open.
    ''' </summary>
    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then
            ' Child windows close even if the open then fails. When OpenDB throws, the assignment
            ' is skipped and the earlier DBConnection is kept.
            mChildFormManager.CloseAllChildForms()
            Try
                DBConnection = OpenDB(dlgOpen.FileName)
                SetFileMenus()
            Catch ex As WrongSportVersionException
                ' Catch blocks are tried in order, so this one gets first claim on the wrong-sport
                ' case. Any other ApplicationException shows its own message below.
                MsgBox("This file is not a football team file.", MsgBoxStyle.Exclamation)
            Catch ex As ApplicationException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The record and stats menus need an open team file.
    ''' </summary>
    Private Sub SetFileMenus()
        mnuTeam.Enabled = DBConnection IsNot Nothing
        mnuStats.Enabled = DBConnection IsNot Nothing
    End Sub

    ''' <summary>
    ''' Each Team item carries the DataViews value of the records it opens.
    ''' </summary>
    Private Sub mnuTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeamPlayers.Click, mnuTeamCoaches.Click, mnuTeamOpponents.Click, mnuTeamFields.Click, mnuTeamSeasons.Click, mnuTeamGames.Click, mnuTeamPractices.Click
        ' The menu item's Tag must hold a DataViews value, or the cast throws before any window is
        ' made.
        mChildFormManager.AddChildForm(New frmDataViewer(CType(CType(sender, ToolStripMenuItem).Tag, DataViews)))
    End Sub

    Private Sub mnuStatsGameStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatsGameStats.Click
        mChildFormManager.AddChildForm(New frmGameStats())
    End Sub

    Private Sub mnuStatsQuickStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatsQuickStats.Click
        mChildFormManager.AddChildForm(New frmQuickStats())
    End Sub

    Private Sub mnuStatsTeamStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatsTeamStats.Click
        mChildFormManager.AddChildForm(New frmTeamStats())
    End Sub

    Private Sub mnuStatsReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatsReports.Click
        mChildFormManager.AddChildForm(New frmReports())
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        ' Using disposes the About dialog once its modal ShowDialog returns.
        Using about As New frmAbout()
            about.ShowDialog(Me)
        End Using
    End Sub
End Class
