''' <summary>
''' Shows one report parameter and writes the user's choice back into it. ShowReportParameter runs
''' once ReportParameter is set: it labels the control, reveals the panel for the parameter's type,
''' and fills the stat or game combo box. SetParameterValue later copies the checkbox state or the
''' selected ListItem's Value into the parameter. Date parameters are left unchanged, and any type
''' without a branch throws.
''' </summary>
Public Class ReportParameterViewer
    Private mReportParameter As ReportParameter
    Public Property ReportParameter() As ReportParameter
        Get
            Return mReportParameter
        End Get
        Set(ByVal value As ReportParameter)
            mReportParameter = value
        End Set
    End Property

    ''' <summary>
    ''' For stat and game parameters, an empty selection makes DirectCast return Nothing, and
    ''' reading its Value then throws NullReferenceException.
    ''' </summary>
    Public Sub SetParameterValue()
        If (mReportParameter.ParameterType = ReportParameter.ReportParameterType.BooleanType) Then
            mReportParameter.Value = chkValue.Checked
        ElseIf (mReportParameter.ParameterType = ReportParameter.ReportParameterType.DateType) Then
            'do nothing
        ElseIf (mReportParameter.ParameterType = ReportParameter.ReportParameterType.StatColumnType) Then
            ' The title and blank rows added by FillStats can be selected too, and are read the
            ' same way.
            mReportParameter.Value = DirectCast(cmbStats.SelectedItem, ListItem).Value

            ' Only these two values are swapped for their String-suffixed names, so "PIP" becomes
            ' "PIPString"; every other value passes through unchanged.
            If mReportParameter.Value = "PIP" Then
                mReportParameter.Value = "PIPString"
            ElseIf mReportParameter.Value = "FInn" Then
                mReportParameter.Value = "FInnString"
            End If
        ElseIf (mReportParameter.ParameterType = ReportParameter.ReportParameterType.GameChooserType) Then
            ' The value is the game ID that ShowReportParameter put into the item.
            mReportParameter.Value = DirectCast(cmbGameChooser.SelectedItem, ListItem).Value


        Else
            Throw New System.Exception("Invalid Parameter Type")
        End If
    End Sub

    ''' <summary>
    ''' Builds three groups, each led by a blank row, a title row and another blank row, then one
    ''' row per stat that shows "ShortName - LongName".
    ''' </summary>
    Private Sub FillStats()
        Dim stat As StatColumn
        ' Clearing first keeps a repeat call from appending a second copy of every row.
        cmbStats.Items.Clear()
        cmbStats.Items.Add(New ListItem("-1", ""))
        cmbStats.Items.Add(New ListItem("-1", "Offense"))
        cmbStats.Items.Add(New ListItem("-1", ""))
        For Each stat In mStatColumns.OffenseItems
            cmbStats.Items.Add(New ListItem(stat.ColumnName, stat.ShortName & " - " & stat.LongName))
        Next

        Dim defstat As StatColumn
        cmbStats.Items.Add(New ListItem("-1", ""))
        cmbStats.Items.Add(New ListItem("-1", "Defense"))
        cmbStats.Items.Add(New ListItem("-1", ""))
        For Each defstat In mStatColumns.DefenseItems
            cmbStats.Items.Add(New ListItem(defstat.ColumnName, defstat.ShortName & " - " & defstat.LongName))
        Next
        Dim stStat As StatColumn
        cmbStats.Items.Add(New ListItem("-1", ""))
        cmbStats.Items.Add(New ListItem("-1", "Special Teams"))
        cmbStats.Items.Add(New ListItem("-1", ""))
        For Each stStat In mStatColumns.SpecialTeamItems
            cmbStats.Items.Add(New ListItem(stStat.ColumnName, stStat.ShortName & " - " & stStat.LongName))
        Next
        ' The combo box shows each ListItem's Display text and uses its Value.
        cmbStats.DisplayMember = "Display"
        cmbStats.ValueMember = "Value"

        ' Index 3 is the first offense stat, after the three leading rows; if OffenseItems is
        ' empty it is the blank row before "Defense", and even with all groups empty there are 9
        ' rows, so index 3 exists.
        cmbStats.SelectedItem = cmbStats.Items(3)


    End Sub
    Public Sub ShowReportParameter()
        Label1.Text = mReportParameter.DisplayName & ":"
        If mReportParameter.ParameterType = ReportParameter.ReportParameterType.BooleanType Then
            chkValue.Visible = True
            pnlBoolPanel.Visible = True
            pnlBoolPanel.Dock = DockStyle.Fill
        ElseIf mReportParameter.ParameterType = ReportParameter.ReportParameterType.StatColumnType Then
            pnlStatColumns.Visible = True
            pnlStatColumns.Dock = DockStyle.Fill
            FillStats()

        ElseIf mReportParameter.ParameterType = ReportParameter.ReportParameterType.GameChooserType Then
            Dim li As ListItem
            pnlGameChooser.Visible = True
            pnlGameChooser.Dock = DockStyle.Fill
            ' Every game is loaded from the database before the list is built.
            Dim allGames As New Games(DBConnection)
            allGames.GetObjects()
            cmbGameChooser.Items.Clear()

            For Each currentGame As Game In allGames.Items
                li = New ListItem
                ' The text is the game date, then "vs " for a home game or "@ " otherwise, then
                ' the opponent name.
                li.Display = currentGame.GameDate & " " & IIf(currentGame.HomeTeam, "vs ", "@ ") & currentGame.OpponentName
                li.Value = currentGame.ID
                cmbGameChooser.Items.Add(li)
            Next

            cmbGameChooser.DisplayMember = "Display"
            cmbGameChooser.ValueMember = "Value"
            ' With no games, nothing is selected, and SetParameterValue would then fail as noted
            ' there.
            If cmbGameChooser.Items.Count > 0 Then
                cmbGameChooser.SelectedItem = cmbGameChooser.Items(0)
            End If

        Else
            Throw New System.Exception("Invalid Parameter Type")
        End If

        ' The height depends only on the label, whichever panel was shown; a 20-pixel label gives
        ' 30.
        Me.Height = Label1.Height + 10
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReportParameterViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub

    Private Sub pnlStatColumns_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStatColumns.Paint

    End Sub
End Class
