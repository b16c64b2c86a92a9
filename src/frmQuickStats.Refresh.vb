' Shows quick statistics for a set of filtered stats. On load, the form shows the offense panel,
' hands the database connection to the filter control, sets its grouping and null options, and
' loads data. Each filter change rebuilds the stat collection from the database and hands the
' first item to GetStats. Closing the form removes it from the child form manager.
Partial Public Class frmQuickStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

#Region "Event Handlers"
    Private Sub frmQuickStats_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Unregisters the form so the manager no longer lists it once it is closed.
        mChildFormManager.RemoveFormFromList(Me)
    End Sub
    Private Sub frmQuickStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowDataGridPanel(btnOffense)
        Filter1.DBConn = DBConnection
        Filter1.ShowFilter()
        ' Grouping and null display are set before the first RefreshData, so the initial query
        ' already uses them.
        Filter1.StatViewFilter.GroupBy = StatViewFilter.StatViewFilterGroupBy.None
        Filter1.StatViewFilter.ShowNulls = True
        RefreshData()
    End Sub
#End Region

    Private Sub RefreshData()
        mStats = Nothing
        mStats = New StatViewCollection(DBConnection)
        mStats.GetStats(Me.Filter1.StatViewFilter)
        ' Index 0 is read without checking the count, so the filtered query must return at least
        ' one item.
        mCurrentStat = mStats.StatItems(0)
        GetStats()
    End Sub

    Private Sub ShowDataGridPanel(ByVal btn As ComponentFactory.Krypton.Toolkit.KryptonCheckButton)
        ' Only the panel matching the button stays visible and fills the form; any other button
        ' leaves all three panels as they were.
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

    Private Sub Filter1_FilterChanged() Handles Filter1.FilterChanged
        RefreshData()

    End Sub
End Class
