Imports System.Linq

''' <summary>
''' Stats > Reports: the definitions, their parameters and columns, and each kind of report run.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Loads the stat columns and the report definitions before the reports window is built, then
    ''' opens the window as a child of a new parent.
    ''' </summary>
    Private Function OpenReports(ByVal conn As VistaDBConnection) As frmReports
        getStatColumns()
        GetReports()
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        Dim manager As New ChildFormManager()
        manager.Setup(main, Nothing)
        Dim window As New frmReports()
        manager.AddChildForm(window)
        Return window
    End Function

    Private Function AddGame(ByVal conn As VistaDBConnection) As Game
        Dim g As New Game(conn)
        g.NewGame()
        g.GameDate = #9/12/2026#
        g.Update()
        Return g
    End Function

    ''' <summary>
    ''' Saves a player named Pat with the given last name and one stat in the given game, played on
    ''' offense, with the given passing yards.
    ''' </summary>
    Private Function AddPlayer(ByVal conn As VistaDBConnection, ByVal last As String, ByVal gameID As Integer, ByVal passYds As Integer) As Player
        Dim p As New Player(conn)
        p.NewPlayer()
        p.FirstName = "Pat"
        p.LastName = last
        p.Update()
        Dim s As New Stat(gameID, p.ID, conn)
        s.OffPlayed = True
        s.PassYds = passYds
        s.Update()
        Return p
    End Function

    <Fact>
    Public Sub StatReportSortsByItsParameterAndShowsOnlyCheckedColumns()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim g As Game = AddGame(conn)
        AddPlayer(conn, "Able", g.ID, 90)
        AddPlayer(conn, "Baker", g.ID, 40)
        Dim window As frmReports = OpenReports(conn)
        ' The first report in the list is Offensive Leaders.
        window.lstReports.SelectedIndex = 0
        Assert.Equal("Offensive Leaders", CType(window.lstReports.SelectedItem, Report).ReportName)

        ' The report's parameter editor is the first control in the parameters panel; choosing
        ' PassYds there makes passing yards the sort column.
        Dim viewer As ReportParameterViewer = CType(window.pnlParameters.Controls(0), ReportParameterViewer)
        viewer.cmbStats.SelectedItem = viewer.cmbStats.Items.Cast(Of ListItem)().First(Function(i) i.Value = "PassYds")
        ' The first two field boxes are cleared, and the column checks show they stand for Yds and
        ' Pts.
        CType(window.pnlFields.Controls(0), CheckBox).Checked = False
        CType(window.pnlFields.Controls(1), CheckBox).Checked = False
        window.btnRun.PerformClick()

        Dim columns As New List(Of String)
        For Each c As DataGridViewColumn In window.dgvResults.Columns
            columns.Add(c.DataPropertyName)
        Next
        Assert.DoesNotContain("Yds", columns)
        Assert.DoesNotContain("Pts", columns)
        Assert.Contains("PassYds", columns)
        ' The grid's data source is a StatViewCollection and is read as a list of StatView rows.
        Dim rows As List(Of StatView) = CType(window.dgvResults.DataSource, StatViewCollection)
        ' Able with 90 yards comes before Baker with 40, so the rows go from most to least passing
        ' yards, with the totals row last.
        Assert.Equal({"Pat Able", "Pat Baker", "Total"}, rows.Select(Function(r) r.DisplayString).ToArray())
        ' The totals row adds both players: 90 plus 40 is 130.
        Assert.Equal(130, rows(2).PassYds)
        window.Close()
    End Sub

    <Fact>
    Public Sub QueryReportShowsItsRows()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Both stats use game id 1, and no game is added for them.
        AddPlayer(conn, "Baker", 1, 0)
        AddPlayer(conn, "Able", 1, 0)
        Dim window As frmReports = OpenReports(conn)
        ' The last report in the list returns a DataTable with a Last Name column.
        window.lstReports.SelectedIndex = window.lstReports.Items.Count - 1
        window.btnRun.PerformClick()
        Dim table As DataTable = CType(window.dgvResults.DataSource, DataTable)
        ' Baker is saved first but Able comes first, so the query's rows come back in last-name
        ' order.
        Assert.Equal({"Able", "Baker"}, table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Last Name"))).ToArray())
        window.Close()
    End Sub

    <Fact>
    Public Sub GroupByShowsForAReportWithItAfterOneWithout()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Special Teams in a Game lists the games to choose from.
        AddGame(conn)
        Dim window As frmReports = OpenReports(conn)
        ' The first report has no group-by choice, so its panel is hidden.
        window.lstReports.SelectedIndex = 0
        Assert.False(window.Filter1.GroupByPanel.Visible)
        window.lstReports.SelectedIndex = 2
        ' Choosing a report with a group-by choice after one without it shows the panel again.
        Assert.True(window.Filter1.GroupByPanel.Visible)
        window.Close()
    End Sub

    <Fact>
    Public Sub ASecondRunSizesTheColumnsToTheirCells()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim g As Game = AddGame(conn)
        AddPlayer(conn, "Able", g.ID, 0)
        Dim window As frmReports = OpenReports(conn)
        window.lstReports.SelectedIndex = 0
        window.btnRun.PerformClick()
        ' A longer name is added after the first run, so the second run must widen the first
        ' column.
        AddPlayer(conn, "Bartholomew-Fitzgerald", g.ID, 0)
        window.btnRun.PerformClick()
        Dim longest As Integer = TextRenderer.MeasureText("Pat Bartholomew-Fitzgerald", window.dgvResults.Font).Width
        ' The first column is at least as wide as the longest name measured in the grid's font.
        Assert.True(window.dgvResults.Columns(0).Width >= longest)
        window.Close()
    End Sub

    <Fact>
    Public Sub ItemsByTypeMatchesBothTypeAndDataType()
        Dim reports As New Reports()
        reports.Items.Add(New Report With {.ReportName = "a", .ReportType = ReportType.Report, .DataType = ReportDataType.OffensiveStat})
        reports.Items.Add(New Report With {.ReportName = "b", .ReportType = ReportType.Excel, .DataType = ReportDataType.OffensiveStat})
        reports.Items.Add(New Report With {.ReportName = "c", .ReportType = ReportType.Report, .DataType = ReportDataType.DefensiveStat})
        ' Only a report that matches both the type and the data type is returned: b has the wrong
        ' type and c the wrong data type.
        Assert.Equal({"a"}, reports.ItemsByType(ReportType.Report, ReportDataType.OffensiveStat).Select(Function(r) r.ReportName).ToArray())
    End Sub

    <Fact>
    Public Sub FilterOptionsToShowSetsExactlyItsFlags()
        ' 5 is 101 in binary, setting bits 0 and 2, which are GroupBy and Player in the order
        ' Flags reads them.
        Dim r As New Report With {.FilterOptionsToShow = &H5UI}
        Assert.Equal({True, False, True, False, False, False, False, False}, Flags(r))
        ' 182 hex sets bits 1, 7 and 8: bit 1 gives SortBy, bit 7 gives Date, and bit 8 sets none
        ' of the eight flags.
        r.FilterOptionsToShow = &H182UI
        ' Setting the value again also clears the flags set before, so GroupBy and Player are
        ' false now.
        Assert.Equal({False, True, False, False, False, False, False, True}, Flags(r))
    End Sub

    ''' <summary>
    ''' Lists the eight filter flags in the order of the bits 0 to 7 that set them.
    ''' </summary>
    Private Function Flags(ByVal r As Report) As Boolean()
        Return {r.FilterOptionsGroupBy, r.FilterOptionsSortBy, r.FilterOptionsPlayer, r.FilterOptionsGame,
                r.FilterOptionsOpponent, r.FilterOptionsSeason, r.FilterOptionsLocation, r.FilterOptionsDate}
    End Function

    <Fact>
    Public Sub ParameterViewersSetTheirValues()
        Dim conn As VistaDBConnection = NewTeamFile()
        getStatColumns()
        Dim g As Game = AddGame(conn)
        Dim viewer As New ReportParameterViewer()
        viewer.ReportParameter = New ReportParameter With {.ParameterType = ReportParameter.ReportParameterType.BooleanType}
        viewer.ShowReportParameter()
        viewer.chkValue.Checked = True
        ' A Boolean parameter takes the checked state of its check box.
        viewer.SetParameterValue()
        Assert.Equal(True, viewer.ReportParameter.Value)

        viewer = New ReportParameterViewer()
        viewer.ReportParameter = New ReportParameter With {.ParameterType = ReportParameter.ReportParameterType.StatColumnType}
        viewer.ShowReportParameter()
        ' With no choice made, a stat column parameter takes Yds, and the combo box's second item
        ' gives -1.
        viewer.SetParameterValue()
        Assert.Equal("Yds", viewer.ReportParameter.Value)
        viewer.cmbStats.SelectedIndex = 1
        viewer.SetParameterValue()
        Assert.Equal("-1", viewer.ReportParameter.Value)

        viewer = New ReportParameterViewer()
        viewer.ReportParameter = New ReportParameter With {.ParameterType = ReportParameter.ReportParameterType.GameChooserType}
        viewer.ShowReportParameter()
        ' The game chooser starts on the file's only game, and its value is the game id as a
        ' string.
        viewer.SetParameterValue()
        Assert.Equal(CStr(g.ID), viewer.ReportParameter.Value)
    End Sub

    <Fact>
    Public Sub FieldChooserCheckboxesTrackTheirColumns()
        NewTeamFile()
        Dim panel As New Panel()
        Dim chooser As New ReportFieldChooser()
        chooser.Control = panel
        chooser.StatsToShow = ReportFieldChooser.StatTypesToShow.ShowDefenseOnly
        chooser.Draw()
        ' Showing defense only draws 14 check boxes into the given panel.
        Assert.Equal(14, panel.Controls.Count)
        ' Clearing box 2 clears only defense column 2; column 3 stays shown, and no offense column
        ' is shown.
        CType(panel.Controls(2), CheckBox).Checked = False
        Assert.False(chooser.DefenseColumnDisplay(2))
        Assert.True(chooser.DefenseColumnDisplay(3))
        Assert.DoesNotContain(True, chooser.OffenseColumnDisplay)
        ' Checking the box again shows its column again, so each box keeps following its column.
        CType(panel.Controls(2), CheckBox).Checked = True
        Assert.True(chooser.DefenseColumnDisplay(2))
    End Sub

    <Fact>
    Public Sub FieldChooserCaptionsAreWhole()
        NewTeamFile()
        Dim panel As New Panel()
        Dim chooser As New ReportFieldChooser()
        chooser.Control = panel
        chooser.StatsToShow = ReportFieldChooser.StatTypesToShow.ShowSpecialTeamOnly
        chooser.Draw()
        For Each box As CheckBox In panel.Controls
            ' Each special teams check box is wider than its caption as measured in its own font,
            ' so no caption is cut off; the caption is the failure message.
            Assert.True(box.Width > TextRenderer.MeasureText(box.Text, box.Font).Width, box.Text)
        Next
    End Sub
End Class
