Imports VistaDB.Provider

''' <summary>
''' Stats > Reports: pick a report definition, set its filter, parameters and columns, and run it
''' into the grid.
''' </summary>
Public Class frmReports
    Implements IChildForm

    ''' <summary>
    ''' Set by ShowReport and read by btnRun; it stays Nothing until a report is first selected,
    ''' which btnRun checks before running.
    ''' </summary>
    Private mChildFormManager As ChildFormManager
    Private mReport As Report
    ''' <summary>
    ''' Stays Nothing when the selected report has no column chooser, and btnRun then shows every
    ''' stat column for the report's type.
    ''' </summary>
    Private mFieldChooser As ReportFieldChooser

    ''' <summary>
    ''' The football report definitions, stat reports first.
    ''' </summary>
    Private Sub frmReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The list is grouped by data type in this order: offensive, defensive and special-teams
        ' stat reports first, then query reports.
        For Each dataType As ReportDataType In {ReportDataType.OffensiveStat, ReportDataType.DefensiveStat, ReportDataType.SpecialTeamStat, ReportDataType.DBQuery}
            For Each r As Report In mReports.ItemsByType(ReportType.Report, dataType)
                lstReports.Items.Add(r)
            Next
        Next
        lstReports.DisplayMember = "ReportName"
        ' Setting the index raises SelectedIndexChanged, so the first report's filter, parameters
        ' and columns are shown at once; an empty list leaves the panels empty.
        If lstReports.Items.Count > 0 Then lstReports.SelectedIndex = 0
    End Sub

    Private Sub frmReports_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub lstReports_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstReports.SelectedIndexChanged
        If lstReports.SelectedItem IsNot Nothing Then ShowReport(CType(lstReports.SelectedItem, Report))
    End Sub

    ''' <summary>
    ''' The filter shows what the report's FilterOptions flags ask for, then one viewer per parameter
    ''' that is not hidden, then the column checkboxes when the report has a chooser.
    ''' </summary>
    Private Sub ShowReport(ByVal report As Report)
        mReport = report
        With Filter1
            .ShowGroupBy = report.FilterOptionsGroupBy
            .ShowSortBy = report.FilterOptionsSortBy
            .ShowPlayer = report.FilterOptionsPlayer
            .ShowGame = report.FilterOptionsGame
            .ShowOpponent = report.FilterOptionsOpponent
            .ShowSeason = report.FilterOptionsSeason
            .ShowLocation = report.FilterOptionsLocation
            .ShowDate = report.FilterOptionsDate
            ' This form does not handle the filter's FilterChanged event, so the results change
            ' only when btnRun is clicked.
            .ShowRefreshButton = False
            Select Case report.DataType
                Case ReportDataType.OffensiveStat : .SortByType = Filter.SortType.SortByOffense
                Case ReportDataType.DefensiveStat : .SortByType = Filter.SortType.SortByDefense
                ' Case Else covers both special-teams and query reports, so a query report also
                ' gets the special-teams sort type.
                Case Else : .SortByType = Filter.SortType.SortBySpecialTeams
            End Select
            ' The connection is set before ShowFilter, the same order the quick-stats form uses.
            .DBConn = DBConnection
            .ShowFilter()
        End With

        ' The old viewers are cleared first so that switching reports does not stack them; hidden
        ' parameters get no viewer, but btnRun still applies their Value to the filter.
        pnlParameters.Controls.Clear()
        For Each parameter As ReportParameter In report.ReportParameters.Items
            If parameter.ParameterType <> ReportParameter.ReportParameterType.HiddenType Then
                Dim viewer As New ReportParameterViewer()
                viewer.ReportParameter = parameter
                pnlParameters.Controls.Add(viewer)
                viewer.ShowReportParameter()
            End If
        Next

        pnlFields.Controls.Clear()
        ' Reset here so that a chooser built for the previous report does not carry over to a
        ' report that has none.
        mFieldChooser = Nothing
        If report.StatColumnChooser <> ReportFieldChooser.StatTypesToShow.None Then
            mFieldChooser = New ReportFieldChooser()
            mFieldChooser.Control = pnlFields
            mFieldChooser.StatsToShow = CType(report.StatColumnChooser, ReportFieldChooser.StatTypesToShow)
            mFieldChooser.Draw()
        End If
        pnlFields.Visible = mFieldChooser IsNot Nothing
        ' Clearing the grid leaves no results or columns from the previous report on screen until
        ' Run is clicked.
        dgvResults.DataSource = Nothing
        dgvResults.Columns.Clear()
    End Sub

    ''' <summary>
    ''' A query report shows its query's rows; a stat report its StatViewCollection rows for the
    ''' filter, the report's GroupBy where the filter shows none, and each parameter set on the
    ''' filter property it names.
    ''' </summary>
    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        If mReport Is Nothing Then Exit Sub
        ' The cast works because ShowReport puts only viewers in pnlParameters, and
        ' SetParameterValue runs on each of them before the parameter values are read below.
        For Each viewer As ReportParameterViewer In pnlParameters.Controls
            viewer.SetParameterValue()
        Next
        dgvResults.DataSource = Nothing
        dgvResults.Columns.Clear()
        If mReport.DataType = ReportDataType.DBQuery Then
            Dim ds As New DataSet()
            ' A query report runs its stored SQL as it stands, so the filter and the parameter
            ' values have no effect on its rows.
            Dim adapter As New VistaDBDataAdapter(mReport.Query, DBConnection)
            adapter.Fill(ds, "Report")
            dgvResults.AutoGenerateColumns = True
            dgvResults.DataSource = ds.Tables(0)
        Else
            Dim filter As StatViewFilter = Filter1.StatViewFilter
            ' When the filter hides its group-by choice, the report's fixed GroupBy is applied;
            ' otherwise the user's choice stays.
            If Not mReport.FilterOptionsGroupBy Then filter.GroupBy = CType(mReport.GroupBy, StatViewFilter.StatViewFilterGroupBy)
            For Each parameter As ReportParameter In mReport.ReportParameters.Items
                ' CallByName sets the filter property whose name is ParameterName, so a name that
                ' matches no property fails at run time; a parameter whose Value is Nothing leaves
                ' that property as the filter had it.
                If parameter.Value IsNot Nothing Then CallByName(filter, parameter.ParameterName, CallType.Let, parameter.Value)
            Next
            Dim stats As New StatViewCollection(DBConnection)
            stats.ShowTotalRow = mReport.ShowTotalRow
            stats.GetStats(filter)
            dgvResults.AutoGenerateColumns = False
            ' The first column holds each row's group label, and its header comes from the current
            ' group-by setting.
            AddColumn("DisplayString", filter.GetStatViewFilterGroupByString())
            AddColumn("G", "G")
            ' Special-teams columns are the default, and the two branches below replace them for
            ' offense and defense; a Nothing shown array means that every column is added.
            Dim columns As List(Of StatColumn) = mStatColumns.SpecialTeamItems
            Dim shown() As Boolean = If(mFieldChooser Is Nothing, Nothing, mFieldChooser.STColumnDisplay)
            If mReport.DataType = ReportDataType.OffensiveStat Then
                columns = mStatColumns.OffenseItems
                shown = If(mFieldChooser Is Nothing, Nothing, mFieldChooser.OffenseColumnDisplay)
            ElseIf mReport.DataType = ReportDataType.DefensiveStat Then
                columns = mStatColumns.DefenseItems
                shown = If(mFieldChooser Is Nothing, Nothing, mFieldChooser.DefenseColumnDisplay)
            End If
            For Each column As StatColumn In columns
                ' DisplayBitColumn indexes the chooser's array, so a column whose DisplayBitColumn
                ' is 3 appears only when shown(3) is True.
                If shown Is Nothing OrElse shown(column.DisplayBitColumn) Then AddColumn(column.ColumnName, column.ShortName)
            Next
            ' Because AutoGenerateColumns is False, only the columns added above appear, each
            ' bound to the property named in its DataPropertyName.
            dgvResults.DataSource = stats
        End If
        dgvResults.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub

    Private Sub AddColumn(ByVal propertyName As String, ByVal header As String)
        Dim column As New DataGridViewTextBoxColumn()
        column.DataPropertyName = propertyName
        column.HeaderText = header
        column.Name = propertyName
        column.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        ' With this format, numeric cells show at most one decimal, so 12.34 is shown as 12.3 and
        ' 7 as 7.
        column.DefaultCellStyle.Format = "0.#"
        dgvResults.Columns.Add(column)
    End Sub

#Region "IChildForm"
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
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
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Item(ByVal formName As String) As Boolean Implements IChildForm.Item
        Get
            ' VB string equality treats Nothing as an empty string, and MultipleFormName is
            ' Nothing, so only a Nothing or empty formName gives True.
            Return formName = MultipleFormName
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            Return tsReports
        End Get
    End Property
#End Region

End Class
