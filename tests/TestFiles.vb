<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh team file in a folder of its own for each test, made through NewDB as File > New makes it.
''' </summary>
Public Module TestFiles
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fsm-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function NewTeamFile() As VistaDBConnection
        DBConnection = NewDB(Path.Combine(NewFolder(), "team.vdb"))
        Return DBConnection
    End Function

    Public Function Scalar(ByVal conn As VistaDBConnection, ByVal sql As String) As Object
        Return New VistaDBCommand(sql, conn).ExecuteScalar()
    End Function

    ''' <summary>
    ''' Raises a control's event as the user's action would, e.g. OnLeave when focus leaves a box.
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Execute(ByVal conn As VistaDBConnection, ByVal sql As String)
        Dim cmd As New VistaDBCommand(sql, conn)
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub
End Module
