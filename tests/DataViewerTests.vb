''' <summary>
''' The record window as Team > Opponents opens it, and the child window rules it rests on.
''' </summary>
Public Class DataViewerTests
    Private Function MainWindow() As Form
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub OpponentAddedInTheWindowIsListedAndStaysSelected()
        NewTeamFile()
        Using main As Form = MainWindow()
            Dim manager As New ChildFormManager()
            manager.Setup(main, Nothing)
            Dim window As New frmDataViewer(DataViews.OpponentDataView)
            manager.AddChildForm(window)
            ' The opponent editor is the first control in the right-hand panel of the split
            ' container, and the test reaches its text box and grid from there.
            Dim view As OpponentDataView = CType(window.SplitContainer1.Panel2.Controls(0), OpponentDataView)
            For Each name As String In {"Rams", "Bears"}
                ' Each pass clicks New, types a team name and clicks Save, the same steps a user
                ' takes to add a record.
                window.btnNew.PerformClick()
                view.txtName.Text = name
                window.btnSave.PerformClick()
            Next
            Assert.Equal(2, view.DG.Rows.Count)
            ' After two saves the grid holds both records, and the record saved last, Bears, stays
            ' the current row with its name still in the editor.
            Assert.Equal("Bears", CType(view.DG.CurrentRow.DataBoundItem, Opponent).TeamName)
            Assert.Equal("Bears", view.txtName.Text)
            ' Row 1 holds Rams, so the grid lists Bears before Rams by team name, not in the order
            ' they were saved; moving the current cell loads that record into the editor.
            view.DG.CurrentCell = view.DG.Rows(1).Cells(0)
            Assert.Equal("Rams", view.txtName.Text)
            manager.CloseAllChildForms()
        End Using
    End Sub

    <Fact>
    Public Sub SingleInstanceWindowIsBroughtToFrontNotOpenedTwice()
        NewTeamFile()
        Using main As Form = MainWindow()
            Dim manager As New ChildFormManager()
            manager.Setup(main, Nothing)
            Dim first As New frmDataViewer(DataViews.OpponentDataView)
            manager.AddChildForm(first)
            manager.AddChildForm(New frmDataViewer(DataViews.FieldDataView))
            ' A second Opponents window is not added as a third child, so the manager keeps one
            ' window per kind.
            manager.AddChildForm(New frmDataViewer(DataViews.OpponentDataView))
            Assert.Equal(2, main.MdiChildren.Length)
            ' The first window is still child 0, so it is brought to the front and not replaced.
            Assert.Same(first, main.MdiChildren(0))
            manager.CloseAllChildForms()
            Assert.Empty(main.MdiChildren)
        End Using
    End Sub
End Class
