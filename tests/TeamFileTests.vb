''' <summary>
''' New, open and settings: the start-up jobs through CommonModule as frmMain uses it.
''' </summary>
Public Class TeamFileTests

    <Fact>
    Public Sub NewFileOpensAgainWithTablesAndFootballVersion()
        ' OpenDB and NewDB write their caption onto frmMainForm, so a plain form stands in here;
        ' the Finally block clears it again so later tests do not share it.
        Dim main As New Form()
        frmMainForm = main
        Try
            Dim fileName As String = Path.Combine(NewFolder(), "eagles.vdb")
            NewDB(fileName)
            Assert.Equal("Football Stat Manager - " & fileName, main.Text)
            ' The caption is cleared so the next assert shows that OpenDB sets it itself.
            main.Text = ""
            Dim conn As VistaDBConnection = OpenDB(fileName)
            Assert.Equal("Football Stat Manager - " & fileName, main.Text)
            ' A new file holds every table with no rows; the count is cast to Long before
            ' comparing.
            For Each table As String In New String() {"Coaches", "Fields", "GameTypes", "Games", "Opponents", "Players", "Practices", "Stats"}
                Assert.Equal(0L, CLng(Scalar(conn, "Select count(*) from " & table)))
            Next
            Assert.Equal("FB", Scalar(conn, "Select ti_value from TEAMINFO where ti_name='Version'"))
        Finally
            frmMainForm = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub FileOfAnotherSportIsRefusedAndCaptionStays()
        Dim main As New Form()
        Dim fileName As String = Path.Combine(NewFolder(), "baseball.vdb")
        ' Execute closes the connection after the update, so the file is free for OpenDB.
        ' frmMainForm is assigned only after the file exists, so the caption checked below
        ' reflects only what OpenDB does.
        Execute(NewDB(fileName), "Update TEAMINFO set ti_value = 'BS' where ti_name = 'Version'")
        frmMainForm = main
        Try
            main.Text = "Football Stat Manager - other.vdb"
            ' The earlier caption must survive the refused open.
            Assert.Throws(Of WrongSportVersionException)(Function() OpenDB(fileName))
            Assert.Equal("Football Stat Manager - other.vdb", main.Text)
        Finally
            frmMainForm = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub OlderSchemaVersionIsBroughtUpToDate()
        Dim fileName As String = Path.Combine(NewFolder(), "old.vdb")
        ' Deleting the DBVersion row makes the file look like an older schema. OpenDB must add the
        ' row with DB_VERSION, compared here as text.
        Execute(NewDB(fileName), "Delete from TEAMINFO where ti_name = 'DBVersion'")
        Dim conn As VistaDBConnection = OpenDB(fileName)
        Assert.Equal(CStr(DB_VERSION), Scalar(conn, "Select ti_value from TEAMINFO where ti_name = 'DBVersion'"))
        ' A second case: the row exists but holds a lower value, '0'.
        Execute(conn, "Update TEAMINFO set ti_value = '0' where ti_name = 'DBVersion'")
        conn = OpenDB(fileName)
        Assert.Equal(CStr(DB_VERSION), Scalar(conn, "Select ti_value from TEAMINFO where ti_name = 'DBVersion'"))
    End Sub

    <Fact>
    Public Sub MissingFileIsRefused()
        Dim ex = Assert.Throws(Of ApplicationException)(Function() OpenDB(Path.Combine(NewFolder(), "none.vdb")))
        Assert.Equal("File does not exist", ex.Message)
    End Sub

    <Fact>
    Public Sub SettingsAreWrittenAndReadBack()
        Dim settings As New AppSettings()
        ' The 4242UL literal makes the value a ULong. A separate instance loaded by OpenSettings
        ' must return the same number.
        settings.LicenseNumber = 4242UL
        settings.SaveSettings()
        Assert.Equal(4242UL, AppSettings.OpenSettings().LicenseNumber)
    End Sub

    <Fact>
    Public Sub NewFileReplacesAnExistingOne()
        Dim fileName As String = Path.Combine(NewFolder(), "again.vdb")
        ' The file first gets one opponent row. Making it again under the same name must leave
        ' Opponents empty.
        Execute(NewDB(fileName), "Insert into Opponents (op_TeamName) values ('Bears')")
        Dim conn As VistaDBConnection = NewDB(fileName)
        Assert.Equal(0L, CLng(Scalar(conn, "Select count(*) from Opponents")))
    End Sub

    <Fact>
    Public Sub QuoteInFileNameMakesAndOpensTheFile()
        ' The file name contains a single quote, and the file must still be made and opened.
        Dim fileName As String = Path.Combine(NewFolder(), "O'Neil.vdb")
        NewDB(fileName)
        Assert.True(File.Exists(fileName))
        Assert.Equal("FB", Scalar(OpenDB(fileName), "Select ti_value from TEAMINFO where ti_name='Version'"))
    End Sub

    <Fact>
    Public Sub OpponentRecordRoundTrip()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim opponent As New Opponent(conn)
        opponent.NewOpponent()
        opponent.TeamName = "Tigers"
        opponent.Manager = "Pat"
        opponent.Update()

        ' GetObjects loads the list. Item(0) is the only opponent, and it is read again by ID
        ' through the second constructor.
        Dim list As New Opponents(conn)
        list.GetObjects()
        Dim saved As Opponent = CType(list.Item(0), Opponent)
        Assert.Equal("Tigers", saved.TeamName)
        Dim byKey As New Opponent(saved.ID, conn)
        Assert.Equal("Pat", byKey.Manager)

        byKey.TeamName = "Lions"
        byKey.Update()
        list.GetObjects()
        Assert.Equal("Lions", CType(list.Item(0), Opponent).TeamName)

        ' After DeleteObject, a fresh GetObjects must return no rows.
        list.DeleteObject(saved.ID)
        list.GetObjects()
        Assert.Equal(0, list.Count)
    End Sub
End Class
