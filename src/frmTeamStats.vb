' Shows team statistics in three grids (offense, defense, special teams), all bound to one
' StatViewCollection that is fetched using the settings of the Filter1 control. On load, the
' filter gets the database connection and nulls switched on, the offense panel is shown, and the
' first fetch runs. Every FilterChanged event rebuilds the collection and rebinds all three grids.
' Three check buttons choose which grid panel fills the form. Through IChildForm the form works
' with a ChildFormManager, which must be assigned before the form closes because FormClosing calls
' it.
Partial Public Class frmTeamStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    ''' <summary>
    ''' The one collection that all three grids use as their DataSource. RefreshData replaces it
    ''' with a new instance each time, so no grid keeps rows from an earlier filter.
    ''' </summary>
    Private mStats As StatViewCollection
    ''' <summary>
    ''' Assigned only through the ChildFormManager property. FormClosing calls a method on it
    ''' without a check, so closing the form throws NullReferenceException if the property was never
    ''' set.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

    Private Sub frmTeamStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Takes this form out of the manager's list as it closes, so the list keeps no closed
        ' form.
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub frmTeamStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection is given to the filter before ShowFilter runs and before any fetch that
        ' reads Filter1.StatViewFilter.
        Filter1.DBConn = DBConnection
        Filter1.ShowFilter()
        ' The offense grid is the panel shown when the form first opens.
        ShowDataGridPanel(btnOffense)
        ' ShowNulls is set before the first RefreshData, so the first fetch already uses it.
        Filter1.StatViewFilter.ShowNulls = True
        RefreshData()
    End Sub

    ''' <summary>
    ''' Rebuilds the data from scratch: a new collection with a total row is filled from the current
    ''' filter settings. The name column in each grid is relabelled for the current grouping, and
    ''' then the grids are rebound.
    ''' </summary>
    Private Sub RefreshData()
        Me.mStats = Nothing
        Me.mStats = New StatViewCollection(DBConnection)
        Me.mStats.ShowTotalRow = True
        Me.mStats.GetStats(Filter1.StatViewFilter)

        Dim aStrGrouping As String
        ' The group-by text from the filter becomes the header of the name column in all three
        ' grids, so the header names whatever the rows are grouped by.
        aStrGrouping = Filter1.StatViewFilter.GetStatViewFilterGroupByString

        Me.OffenseNameCol.HeaderText = aStrGrouping
        ' The column reads each item's DisplayString property. The other two name columns below
        ' are bound the same way.
        Me.OffenseNameCol.DataPropertyName = "DisplayString"

        Me.DefenseNameCol.HeaderText = aStrGrouping
        Me.DefenseNameCol.DataPropertyName = "DisplayString"

        Me.STNameCol.HeaderText = aStrGrouping
        Me.STNameCol.DataPropertyName = "DisplayString"

        ' All three grids share the same collection instance. Assigning the new object makes each
        ' grid rebind, including the grids on hidden panels.
        OffenseGridView.DataSource = Me.mStats
        DefenseGridView.DataSource = Me.mStats
        STGridView.DataSource = Me.mStats
    End Sub

    Private Sub Filter1_FilterChanged() Handles Filter1.FilterChanged
        ' Any change to the filter causes a full refetch from the database, not an in-memory
        ' refilter.
        RefreshData()
    End Sub

    Private Sub btnOffense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffense.Click
        ' The three buttons differ only in the button they pass to ShowDataGridPanel.
        ShowDataGridPanel(btnOffense)
    End Sub

    Private Sub btnDefense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefense.Click
        ShowDataGridPanel(btnDefense)
    End Sub

    Private Sub btnST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnST.Click
        ShowDataGridPanel(btnST)
    End Sub

    ''' <summary>
    ''' Shows only the grid panel for the given button, filling the holder; the other two are hidden.
    ''' </summary>
    Private Sub ShowDataGridPanel(ByVal btn As ComponentFactory.Krypton.Toolkit.KryptonCheckButton)
        ' Buttons are matched by reference with Is. A button other than these three falls through
        ' every branch and changes nothing.
        If btn Is btnOffense Then
            pnlOffenseGridPanel.Dock = DockStyle.Fill
            pnlOffenseGridPanel.Visible = True
            ' BringToFront puts the Fill-docked panel at the top of the z-order, so it takes the
            ' whole holder ahead of its hidden siblings.
            pnlOffenseGridPanel.BringToFront()
            pnlDefenseGridPanel.Visible = False
            pnlSTGridPanel.Visible = False
        ElseIf btn Is btnDefense Then
            pnlDefenseGridPanel.Dock = DockStyle.Fill
            pnlDefenseGridPanel.Visible = True
            pnlDefenseGridPanel.BringToFront()
            pnlOffenseGridPanel.Visible = False
            pnlSTGridPanel.Visible = False
        ElseIf btn Is btnST Then
            pnlSTGridPanel.Dock = DockStyle.Fill
            pnlSTGridPanel.Visible = True
            pnlSTGridPanel.BringToFront()
            pnlOffenseGridPanel.Visible = False
            pnlDefenseGridPanel.Visible = False
        End If
    End Sub

#Region "IChildForm"
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            ' False tells the manager that only one instance of this form may be open at a time.
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            ' This reference is needed by FormClosing, so it must be set before the form can
            ' close.
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            ' The window caption is what the manager shows for this form.
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            ' With AllowMultiple False, no instance name is supplied. Item compares against this
            ' Nothing.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' True when formName is this form's MultipleFormName, so a second request brings this window
    ''' to the front.
    ''' </summary>
    Public ReadOnly Property Item(ByVal formName As String) As Boolean Implements IChildForm.Item
        Get
            ' In Visual Basic a string = comparison treats Nothing as an empty string. Item is
            ' therefore True for Nothing or "" and False for any other name; for example,
            ' Item("Teams") is False.
            Return formName = MultipleFormName
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            ' This form supplies no ToolStrip of its own to the manager.
            Return Nothing
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Grid columns created by the designer. Apart from the three name columns set up in
    ''' RefreshData, their headers and bindings come from the designer.
    ''' </summary>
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
    ''' <summary>
    ''' The special-teams name column, whose header and binding are overwritten by RefreshData on
    ''' every refresh.
    ''' </summary>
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
    ''' <summary>
    ''' The special-teams columns continue here and are bound to the shared collection through
    ''' STGridView.
    ''' </summary>
    Friend WithEvents STKO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKOYds As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STKOAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STPenYdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
