''' <summary>
''' The rules the games screen rests on: a game's stats go with it, and the list pairs each game
''' with its opponent and field.
''' </summary>
Public Class GameRecordTests
    ''' <summary>
    ''' Saves a game on a fixed date with the given opponent and field ids; the tests pass 0 for a
    ''' game without one.
    ''' </summary>
    Private Function AddGame(ByVal conn As VistaDBConnection, ByVal opponentID As Integer, ByVal fieldID As Integer) As Game
        Dim g As New Game(conn)
        g.NewGame()
        g.GameDate = #9/12/2026#
        g.OpponentID = opponentID
        g.FieldID = fieldID
        g.Update()
        Return g
    End Function

    ''' <summary>
    ''' Saves one stat row for the given game and player, with 10 passing yards.
    ''' </summary>
    Private Sub AddStat(ByVal conn As VistaDBConnection, ByVal gameID As Integer, ByVal playerID As Integer)
        Dim s As New Stat(gameID, playerID, conn)
        s.PassYds = 10
        s.Update()
    End Sub

    <Fact>
    Public Sub DeletingAGameDeletesItsStatsOnly()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim first As Game = AddGame(conn, 0, 0)
        Dim second As Game = AddGame(conn, 0, 0)
        ' The first game gets two stat rows and the second game one, so deleting the first game
        ' must leave exactly one row.
        AddStat(conn, first.ID, 1)
        AddStat(conn, first.ID, 2)
        AddStat(conn, second.ID, 1)

        Dim list As New Games(conn)
        list.GetObjects()
        list.DeleteObject(first.ID)

        ' The count comes back from Scalar as an object, so it is converted with CLng and compared
        ' with a Long.
        Assert.Equal(0L, CLng(Scalar(conn, "Select count(*) from Stats where st_Game_id = " & first.ID)))
        Assert.Equal(1L, CLng(Scalar(conn, "Select count(*) from Stats where st_Game_id = " & second.ID)))
        ' The list is reloaded before counting, so the count reflects the stored games after the
        ' delete.
        list.GetObjects()
        Assert.Equal(1, list.Count)
    End Sub

    <Fact>
    Public Sub GamesListOpponentAndFieldNamesAndKeepAGameWithoutField()
        Dim conn As VistaDBConnection = NewTeamFile()
        Dim o As New Opponent(conn)
        o.NewOpponent()
        o.TeamName = "Bears"
        o.Update()
        Dim f As New Field(conn)
        f.NewField()
        f.Name = "North Field"
        f.Update()
        AddGame(conn, o.ID, f.ID)
        ' The second game has field id 0, meaning no field.
        AddGame(conn, o.ID, 0)

        Dim list As New Games(conn)
        list.GetObjects()
        Dim first As Game = CType(list.Item(0), Game)
        Dim second As Game = CType(list.Item(1), Game)
        Assert.Equal("Bears", first.OpponentName)
        Assert.Equal("North Field", first.FieldName)
        Assert.Equal("Bears", second.OpponentName)
        ' The game without a field is still listed, with an empty field name, and keeps its
        ' opponent name.
        Assert.Equal("", second.FieldName)
    End Sub
End Class
