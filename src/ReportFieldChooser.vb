''' <summary>
''' Builds a pre-checked Krypton checkbox for each offense, defense and special-team stat column
''' inside a host control, and tracks in three Boolean arrays which columns the user keeps. Control
''' and StatsToShow must be set before Draw runs, and Draw does nothing when StatsToShow is None.
''' Each checkbox carries its column's DisplayBitColumn in Tag. The matching CheckedChanged handler
''' copies the box's state into that index of its group's array, and callers read the arrays through
''' the three display properties. Slots for columns that are never drawn stay False.
''' </summary>
Public Class ReportFieldChooser
    ''' <summary>
    ''' These counts size the arrays below, so every DisplayBitColumn in a group must be lower than
    ''' its count, or Draw throws IndexOutOfRangeException; offense indexes, for example, run from 0
    ''' to 39.
    ''' </summary>
    Public Const OFFENSE_STATS_NUMBER_OF_COLUMNS As Integer = 40
    Public Const DEFENSE_STATS_NUMBER_OF_COLUMNS As Integer = 15
    Public Const ST_STATS_NUMBER_OF_COLUMNS As Integer = 28

    ''' <summary>
    ''' VB declares the upper bound, so count minus 1 gives exactly count slots, all starting False.
    ''' </summary>
    Private mOffenseColumns(OFFENSE_STATS_NUMBER_OF_COLUMNS - 1) As Boolean
    Private mDefenseColumns(DEFENSE_STATS_NUMBER_OF_COLUMNS - 1) As Boolean
    Private mSpecialTeamColumns(ST_STATS_NUMBER_OF_COLUMNS - 1) As Boolean
    Private mControl As System.Windows.Forms.Control
    ''' <summary>
    ''' Draw raises this to 3 for ShowAll and otherwise leaves it alone; Draw itself does not use it
    ''' to lay anything out.
    ''' </summary>
    Private mNumberOfColumns As Integer = 1
    Private mStatsToShow As StatTypesToShow
    ''' <summary>
    ''' Draw walks its OffenseItems, DefenseItems and SpecialTeamItems groups to decide which
    ''' checkboxes exist.
    ''' </summary>
    Public mStatColumns As StatColumns = StatColumns.GetNewStatColumns

    ''' <summary>
    ''' Returns the live array rather than a copy, so a caller sees later checkbox changes and can
    ''' also alter the slots.
    ''' </summary>
    Public ReadOnly Property OffenseColumnDisplay() As Boolean()
        Get
            Return mOffenseColumns
        End Get
    End Property
    Public ReadOnly Property DefenseColumnDisplay() As Boolean()
        Get
            Return mDefenseColumns
        End Get
    End Property
    Public ReadOnly Property STColumnDisplay() As Boolean()
        Get
            Return mSpecialTeamColumns
        End Get
    End Property
    Public Enum StatTypesToShow
        None = 0
        ShowOffenseOnly = 1
        ShowDefenseOnly = 2
        ShowSpecialTeamOnly = 3
        ShowAll = 4
    End Enum
    Public Property Control() As System.Windows.Forms.Control
        Get
            Return mControl
        End Get
        Set(ByVal value As System.Windows.Forms.Control)
            mControl = value
        End Set
    End Property
    Public Property NumberOfColumns() As Integer
        Get
            Return mNumberOfColumns
        End Get
        Set(ByVal value As Integer)
            mNumberOfColumns = value
        End Set
    End Property
    Public Property StatsToShow() As StatTypesToShow
        Get
            Return mStatsToShow
        End Get
        Set(ByVal Value As StatTypesToShow)
            mStatsToShow = Value
        End Set
    End Property

    Public Sub Draw()
        ' Returning here adds no checkboxes, so all three arrays stay all False.
        If Me.mStatsToShow = StatTypesToShow.None Then Return
        Dim ctl As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Dim info As New TeamInfo(DBConnection)

        If Me.mStatsToShow = StatTypesToShow.ShowAll Then
            Me.mNumberOfColumns = 3
        End If
        ' Calling Draw again adds a second set of boxes; both sets write the same array slots.
        If (Me.mStatsToShow = StatTypesToShow.ShowAll) OrElse (Me.mStatsToShow = StatTypesToShow.ShowOffenseOnly) Then
            Dim stat As StatColumn
            For Each stat In mStatColumns.OffenseItems
                ctl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
                ctl.Text = stat.LongName & " (" & stat.ShortName & ")"
                ' The box is checked before its handler is attached, so the event does not fire
                ' here, and the slot is set to True directly below to match.
                ctl.Checked = True
                ' The Integer index is boxed into Tag, and the handlers read it back with CInt.
                ctl.Tag = stat.DisplayBitColumn
                ' No Location is set, so the host control decides where each box appears.
                Me.mControl.Controls.Add(ctl)
                Me.mOffenseColumns(stat.DisplayBitColumn) = True
                AddHandler ctl.CheckedChanged, AddressOf Me.OffenseStats_CheckedChanged
            Next
        End If

        ' Same steps as the offense group, writing into mDefenseColumns.
        If (Me.mStatsToShow = StatTypesToShow.ShowAll) OrElse (Me.mStatsToShow = StatTypesToShow.ShowDefenseOnly) Then
            Dim statDef As StatColumn
            For Each statDef In mStatColumns.DefenseItems
                ctl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
                ctl.Text = statDef.LongName & " (" & statDef.ShortName & ")"
                ctl.Checked = True
                ctl.Tag = statDef.DisplayBitColumn
                Me.mControl.Controls.Add(ctl)
                Me.mDefenseColumns(statDef.DisplayBitColumn) = True
                AddHandler ctl.CheckedChanged, AddressOf Me.DefenseStats_CheckedChanged
            Next
        End If
        ' Same steps again for special teams, writing into mSpecialTeamColumns.
        If ((Me.mStatsToShow = StatTypesToShow.ShowAll) OrElse (Me.mStatsToShow = StatTypesToShow.ShowSpecialTeamOnly)) Then
            Dim statST As StatColumn
            For Each statST In mStatColumns.SpecialTeamItems
                ctl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
                ctl.Text = statST.LongName & " (" & statST.ShortName & ")"
                ctl.Checked = True
                ctl.Tag = statST.DisplayBitColumn
                Me.mControl.Controls.Add(ctl)
                Me.mSpecialTeamColumns(statST.DisplayBitColumn) = True
                AddHandler ctl.CheckedChanged, AddressOf Me.SpecialTeamStats_CheckedChanged
            Next
        End If

    End Sub


    ''' <summary>
    ''' DirectCast throws InvalidCastException if the sender is not a KryptonCheckBox; unchecking
    ''' the box tagged 5, for example, sets mOffenseColumns(5) to False.
    ''' </summary>
    Private Sub OffenseStats_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim checkBox As ComponentFactory.Krypton.Toolkit.KryptonCheckBox = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonCheckBox)
        If checkBox.Checked Then
            Me.mOffenseColumns(CInt(checkBox.Tag)) = True
        Else
            Me.mOffenseColumns(CInt(checkBox.Tag)) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the offense handler for the defense array.
    ''' </summary>
    Private Sub DefenseStats_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim checkBox As ComponentFactory.Krypton.Toolkit.KryptonCheckBox = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonCheckBox)
        If checkBox.Checked Then
            Me.mDefenseColumns(CInt(checkBox.Tag)) = True
        Else
            Me.mDefenseColumns(CInt(checkBox.Tag)) = False
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the offense handler for the special-team array.
    ''' </summary>
    Private Sub SpecialTeamStats_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim checkBox As ComponentFactory.Krypton.Toolkit.KryptonCheckBox = DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonCheckBox)
        If checkBox.Checked Then
            Me.mSpecialTeamColumns(CInt(checkBox.Tag)) = True
        Else
            Me.mSpecialTeamColumns(CInt(checkBox.Tag)) = False
        End If
    End Sub

End Class
