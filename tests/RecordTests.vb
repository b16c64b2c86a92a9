''' <summary>
''' The team records as the record screens keep them: added, listed in the collection's order,
''' edited and deleted.
''' </summary>
Public Class RecordTests
    ''' <summary>
    ''' Adds "B" then "A", checks the list's order, renames the first to "C", deletes the new first,
    ''' then the last one as the list gives it.
    ''' </summary>
    Private Sub AddListEditDelete(ByVal list As AppObjects, ByVal make As Func(Of String, AppObject),
                                  ByVal name As Func(Of AppObject, String), ByVal rename As Action(Of AppObject, String))
        ' B is saved before A, so a list that comes back as A, B is sorted by the name and not by
        ' the order of saving.
        make("B").Update()
        make("A").Update()
        list.GetObjects()
        Assert.Equal({"A", "B"}, Names(list, name))
        Dim first As AppObject = list.Item(0)
        ' The first record, A, is renamed C and saved, and after reloading it moves behind B.
        rename(first, "C")
        first.Update()
        list.GetObjects()
        Assert.Equal({"B", "C"}, Names(list, name))
        ' DeleteObject removes the record by id; here that is B, the new first record.
        list.DeleteObject(list.Item(0).ID)
        list.GetObjects()
        Assert.Equal({"C"}, Names(list, name))
        ' The last record is deleted through its own Delete method, the second way a record can be
        ' removed.
        list.Item(0).Delete()
        list.GetObjects()
        ' The list is reloaded before each check, so every result is read from the stored records
        ' and not from the list kept in memory.
        Assert.Equal(0, list.Count)
    End Sub

    ''' <summary>
    ''' Returns the name of each item in the list's order, for comparing with the expected array.
    ''' </summary>
    Private Function Names(ByVal list As AppObjects, ByVal name As Func(Of AppObject, String)) As String()
        Dim result As New List(Of String)
        For Each o As AppObject In list.Items
            result.Add(name(o))
        Next
        Return result.ToArray()
    End Function

    <Fact>
    Public Sub PlayersByLastName()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every player gets the same first name and birth date, so only the last name can decide
        ' the order.
        AddListEditDelete(New Players(conn),
            Function(n)
                Dim p As New Player(conn)
                p.NewPlayer()
                p.FirstName = "Sam"
                p.LastName = n
                p.BirthDate = #5/1/2010#
                Return p
            End Function,
            Function(o) CType(o, Player).LastName, Sub(o, n) CType(o, Player).LastName = n)
    End Sub

    <Fact>
    Public Sub DeletingAPlayerDeletesHisStatsOnly()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Players are added without first names; the last name alone decides their order.
        Dim list As New Players(conn)
        For Each n As String In {"Able", "Baker"}
            Dim p As New Player(conn)
            p.NewPlayer()
            p.LastName = n
            p.Update()
        Next
        list.GetObjects()
        ' Able sorts before Baker, so item 0 is Able and item 1 is Baker.
        Dim able As Integer = list.Item(0).ID
        Dim baker As Integer = list.Item(1).ID
        ' Each pair is a game id and a player id; Able gets stats in games 1 and 2 and Baker in
        ' game 1, and no game records are added for them.
        For Each stat As Integer() In {({1, able}), ({2, able}), ({1, baker})}
            Dim s As New Stat(stat(0), stat(1), conn)
            s.Update()
        Next
        ' Deleting Able must remove his two stat rows and keep Baker's one.
        list.DeleteObject(able)
        Assert.Equal(0L, CLng(Scalar(conn, "Select count(*) from Stats where st_Player_id = " & able)))
        Assert.Equal(1L, CLng(Scalar(conn, "Select count(*) from Stats where st_Player_id = " & baker)))
    End Sub

    <Fact>
    Public Sub CoachesByLastName()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every coach gets the same position, so only the last name decides the order.
        AddListEditDelete(New Coaches(conn),
            Function(n)
                Dim c As New Coach(conn)
                c.NewCoach()
                c.LastName = n
                c.Position = "Line"
                Return c
            End Function,
            Function(o) CType(o, Coach).LastName, Sub(o, n) CType(o, Coach).LastName = n)
    End Sub

    <Fact>
    Public Sub OpponentsByTeamName()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' An opponent has only a team name set, so that name decides the order.
        AddListEditDelete(New Opponents(conn),
            Function(n)
                Dim o As New Opponent(conn)
                o.NewOpponent()
                o.TeamName = n
                Return o
            End Function,
            Function(o) CType(o, Opponent).TeamName, Sub(o, n) CType(o, Opponent).TeamName = n)
    End Sub

    <Fact>
    Public Sub FieldsByName()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every field gets the same city, so only the field name decides the order.
        AddListEditDelete(New Fields(conn),
            Function(n)
                Dim f As New Field(conn)
                f.NewField()
                f.Name = n
                f.City = "Springfield"
                Return f
            End Function,
            Function(o) CType(o, Field).Name, Sub(o, n) CType(o, Field).Name = n)
    End Sub

    <Fact>
    Public Sub SeasonsByType()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every season gets the year 2026, so only the type decides the order.
        AddListEditDelete(New GameTypes(conn),
            Function(n)
                Dim g As New GameType(conn)
                g.NewGameType()
                g.Type = n
                g.Year = 2026
                Return g
            End Function,
            Function(o) CType(o, GameType).Type, Sub(o, n) CType(o, GameType).Type = n)
    End Sub

    <Fact>
    Public Sub PracticesByDateThenTime()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every practice has the same date, so the order comes from the time, here the strings A,
        ' B and C.
        AddListEditDelete(New Practices(conn),
            Function(n)
                Dim p As New Practice(conn)
                p.NewPractice()
                p.PracticeDate = #9/1/2026#
                p.PracticeTime = n
                Return p
            End Function,
            Function(o) CType(o, Practice).PracticeTime, Sub(o, n) CType(o, Practice).PracticeTime = n)
    End Sub

    <Fact>
    Public Sub GamesByDateThenTime()
        Dim conn As VistaDBConnection = NewTeamFile()
        ' Every game has the same date and is a home game, so the order comes from the game time.
        AddListEditDelete(New Games(conn),
            Function(n)
                Dim g As New Game(conn)
                g.NewGame()
                g.GameDate = #9/12/2026#
                g.GameTime = n
                g.HomeTeam = True
                Return g
            End Function,
            Function(o) CType(o, Game).GameTime, Sub(o, n) CType(o, Game).GameTime = n)
    End Sub
End Class
