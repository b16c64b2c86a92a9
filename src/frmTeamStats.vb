Partial Public Class frmTeamStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    ''' <summary>
    ''' Takes this form off the child form manager's list as it closes, so the manager no longer
    ''' holds a closed form.
    ''' </summary>
    Private Sub frmTeamStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    ''' <summary>
    ''' Order matters here: the filter gets its connection before it is shown, and ShowNulls is set
    ''' before the first RefreshData so the initial load already uses it.
    ''' </summary>
    Private Sub frmTeamStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Filter1.DBConn = DBConnection
        Filter1.ShowFilter()
        ' The offense panel is the one shown when the form opens.
        ShowDataGridPanel(btnOffense)
        Filter1.StatViewFilter.ShowNulls = True
        RefreshData()
    End Sub

    ''' <summary>
    ''' A new collection is built on every call rather than the old one being reused, so each reload
    ''' reflects only the current filter.
    ''' </summary>
    Private Sub RefreshData()
        Me.mStats = Nothing
        Me.mStats = New StatViewCollection(DBConnection)
        ' Set before GetStats so the rows it loads include the totals row.
        Me.mStats.ShowTotalRow = True
        Me.mStats.GetStats(Filter1.StatViewFilter)

        ' Each grid's name column is headed by the current grouping, so the header follows the
        ' grouping on every reload.
        Dim aStrGrouping As String
        aStrGrouping = Filter1.StatViewFilter.GetStatViewFilterGroupByString

        Me.OffenseNameCol.HeaderText = aStrGrouping
        ' All three name columns bind to the same DisplayString property of each row.
        Me.OffenseNameCol.DataPropertyName = "DisplayString"

        Me.DefenseNameCol.HeaderText = aStrGrouping
        Me.DefenseNameCol.DataPropertyName = "DisplayString"

        Me.STNameCol.HeaderText = aStrGrouping
        Me.STNameCol.DataPropertyName = "DisplayString"

        ' All three grids bind to the one collection and show only the columns each defines, so
        ' offense, defense and special teams list the same rows, totals row included.
        OffenseGridView.DataSource = Me.mStats
        DefenseGridView.DataSource = Me.mStats
        STGridView.DataSource = Me.mStats
    End Sub

    ''' <summary>
    ''' Any filter change rebuilds the collection and rebinds all three grids.
    ''' </summary>
    Private Sub Filter1_FilterChanged()
        RefreshData()
    End Sub

    Private Sub btnOffense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowDataGridPanel(btnOffense)
    End Sub

    Friend WithEvents PassYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassYPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassYPA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassRating As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassEff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassTD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassINT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassSck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassYL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassLong As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassFD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassPAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushYPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushYPA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushTD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushLong As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushFD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushPAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushFum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RushLost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecRec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecYPC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecYPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecLong As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecYAC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecTD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecDrops As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecFD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecPAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKRYdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKRAvgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKRLongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPRYdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPRAvgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPRFCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPRLongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPuntsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPuntLongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPuntYdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPuntI20DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPuntAvgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STFGBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STBKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STFGMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STFGADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STFGPctDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STFGLongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPATDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPATAttDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKOYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKOAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPenYdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
