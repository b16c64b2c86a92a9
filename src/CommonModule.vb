' Holds the application-wide state and helpers: the database connection, settings, stat columns,
' report definitions, the main form and the per-user data folder. The CheckDBNull functions turn
' database nulls into default values. NewDB builds a new database file from the create_db resource
' script. OpenDB opens an existing file, then checks that TEAMINFO marks it as a football database
' and brings its recorded schema version up to DB_VERSION. Application_ThreadException has the
' shape of a ThreadException handler and sends the exception to LogException, which appends the
' details to FSMApp.log.
Imports VistaDB
Imports VistaDB.DDA
Imports VistaDB.Provider
Imports VistaDB.Data

Imports System.Threading
Imports System.IO

Public Module CommonModule
    Public DBConnection As VistaDBConnection
    Public TeamVariables As Hashtable = New Hashtable
    Public mAppSettings As AppSettings = New AppSettings
    Public mStatColumns As StatColumns
    Public mReports As Reports
    Public frmMainForm As System.Windows.Forms.Form
    ''' <summary>
    ''' The schema version create_db writes in TEAMINFO under 'DBVersion'.
    ''' </summary>
    Public Const DB_VERSION As Integer = 1

    ''' <summary>
    ''' The folder of app.xml and FSMApp.log, in the user's application data; made if missing.
    ''' </summary>
    Public ReadOnly Property COMMON_APP_PATH() As String
        Get
            ' Directory.CreateDirectory does nothing when the folder already exists, so each read
            ' makes sure the folder is there before callers build app.xml or FSMApp.log paths from
            ' it.
            Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Football Stat Manager")
            Directory.CreateDirectory(folder)
            Return folder
        End Get
    End Property

    Public Sub getStatColumns()
        mStatColumns = StatColumns.GetNewStatColumns()
    End Sub
    Public Sub GetReports()
        mReports = Reports.GetReports()
    End Sub
    ''' <summary>
    ''' Clamps negative input to 0 so the value fits an unsigned result; for example, -3 gives 0 and
    ''' 7 gives 7.
    ''' </summary>
    Public Function CheckNegativeValue(ByVal i As Integer) As UInteger
        If (i < 0) Then
            Return 0
        Else
            Return CType(i, UInteger)
        End If
    End Function
    Public Function CheckDBNullString(ByVal col As Object) As String
        If IsDBNull(col) Then
            Return ""
        End If
        Return CStr(col)
    End Function
    Public Function CheckDBNullObject(ByVal col As Object) As Object
        ' A null becomes an empty String rather than Nothing, even for columns that are not
        ' strings.
        If IsDBNull(col) Then
            Return ""
        End If
        Return col
    End Function
    'Return zero if null
    Public Function CheckDBNullSingle(ByVal col As Object) As Single
        If IsDBNull(col) Then
            Return 0
        Else
            Return CSng(col)
        End If
    End Function
    Public Function CheckDBNullInt(ByVal col As Object) As Integer
        If IsDBNull(col) Then
            Return 0
        Else
            Return CInt(col)
        End If
    End Function

    Public Function CheckDBNullUInt(ByVal col As Object) As UInt32
        If IsDBNull(col) Then
            Return 0
        Else
            Return CUInt(col)
        End If
    End Function

    Public Function CheckDBNullDate(ByVal col As Object) As Date
        If IsDBNull(col) Then
            ' A null date becomes the current local time rather than a fixed default, so two reads
            ' of the same null value can differ.
            Return Now()
        Else
            Return CDate(col)
        End If
    End Function

    Public Function CheckDBNullBool(ByVal col As Object) As Boolean
        If IsDBNull(col) Then
            Return False
        End If
        Return CBool(col)
    End Function
    Public Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        ' Logs with no extra text, then shows a message; the application keeps running afterwards.
        LogException(e.Exception, "")
        MsgBox("An error has occured in the application.  Please close the application and try again.  If this error persists, contact support", _
               MsgBoxStyle.Critical)
    End Sub
    Public Sub LogException(ByVal e As Exception, ByVal logText As String)
        ' If anything in this block throws, the Catch shows a fatal message and exits the
        ' application.
        Try

            Dim srceErr As Exception
            srceErr = e
            ' Passing True requests file and line information. That information is only present
            ' when debug symbols are available; without them, GetFileName returns Nothing.
            Dim st As StackTrace = New StackTrace(srceErr, True)
            Dim strFileName As String = COMMON_APP_PATH + "\FSMApp.log"

            My.Computer.FileSystem.WriteAllText(strFileName, vbCrLf + "Exception Caught - " + DateTime.Now.ToString() + logText + vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(strFileName, "Filename: " + st.GetFrame(0).GetFileName() + vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(strFileName, "Method: " + st.GetFrame(0).GetMethod().Name + vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(strFileName, "Line: " & st.GetFrame(0).GetFileLineNumber & vbCrLf, True)

            ' Walks the InnerException chain from the outermost exception inward. For each level
            ' it writes the message, source, module and stack trace, and it puts an
            ' "InnerException:" marker between levels.
            While Not (srceErr Is Nothing)
                My.Computer.FileSystem.WriteAllText(strFileName, srceErr.Message + vbCrLf + srceErr.Source + _
                                       "@" + srceErr.TargetSite.Module.ScopeName + vbCrLf + srceErr.StackTrace + vbCrLf, True)
                If Not (srceErr.InnerException Is Nothing) Then
                    My.Computer.FileSystem.WriteAllText(strFileName, "InnerException:" + vbCrLf, True)
                End If
                srceErr = srceErr.InnerException
            End While
        Catch exc As Exception
            MsgBox("A fatal error has occured in the application.  It will now close.  If you continue to receive this error, please contact support", _
                   MsgBoxStyle.Critical)
            System.Windows.Forms.Application.Exit()
        End Try
    End Sub
    Public Function NewDB(ByVal fileName As String)
        If fileName.Trim() <> "" Then
            ' Any existing file at that path is deleted first, so the database it held is lost.
            If File.Exists(fileName.Trim()) Then
                File.Delete(fileName.Trim())
            End If

            Dim cs As VistaDBConnectionStringBuilder = New VistaDBConnectionStringBuilder()
            cs.Password = "DATABASE_PASSWORD_PLACEHOLDER"
            cs.DataSource = fileName
            cs.OpenMode = VistaDBDatabaseOpenMode.NonexclusiveReadWrite


            Dim conn As VistaDBConnection = New VistaDBConnection(cs.ToString)

            Dim strCreateDB As String = My.Resources.create_db
            ' Single quotes in the path are doubled so the path fits inside a SQL string literal;
            ' for example, O'Neil.vdb becomes O''Neil.vdb.
            strCreateDB = strCreateDB.Replace("%DBNAME%", fileName.Replace("'", "''"))

            Dim cmd As VistaDBCommand = New VistaDBCommand(strCreateDB, conn)
            cmd.ExecuteNonQuery()
            conn.Close()

            If Not frmMainForm Is Nothing Then
                frmMainForm.Text = "Football Stat Manager - " + fileName.Trim()
            End If

            Return conn
        Else
            Throw New ApplicationException("File already exists")
        End If
    End Function
    Public Function OpenDB(ByVal fileName As String) As VistaDBConnection
        If (File.Exists(fileName) = False) Then
            Throw New ApplicationException("File does not exist")
        Else
            Dim cs As VistaDBConnectionStringBuilder = New VistaDBConnectionStringBuilder()
            cs.Password = "DATABASE_PASSWORD_PLACEHOLDER"
            cs.DataSource = fileName
            cs.OpenMode = VistaDBDatabaseOpenMode.NonexclusiveReadWrite


            ' The connection is built but not opened here. CheckSport and UpdateDBVersion each
            ' open it only when it is closed and close it again, so it is returned in the state it
            ' came in.
            Dim conn As VistaDBConnection = New VistaDBConnection(cs.ToString)
            CheckSport(conn)
            UpdateDBVersion(conn)
            If Not frmMainForm Is Nothing Then
                frmMainForm.Text = "Football Stat Manager - " + fileName.Trim()
            End If
            Return conn
        End If
    End Function
    'Make sure that the database is a Football database(DBVersion not BS)
    Private Sub CheckSport(ByVal dbc As VistaDBConnection)
        ' dbOpen is True only when this method opened the connection itself. Only in that case is
        ' the connection closed again, on both the failure path and the success path.
        Dim dbOpen As Boolean = False

        If dbc.State <> ConnectionState.Open Then
            dbOpen = True
            dbc.Open()
        End If
        Dim Version As String
        Dim cmd As New VistaDBCommand("Select ti_value from TEAMINFO where ti_name='Version'", dbc)
        ' When no row exists, CStr yields Nothing, which the next line turns into "BS", so a file
        ' without a Version row is rejected too.
        Version = CStr(cmd.ExecuteScalar)

        If Version Is Nothing Then Version = "BS"

        ' Only "FB" is accepted, after trimming; for example, "FB " passes and "BS" throws.
        If Not Version.Trim() = "FB" Then
            If dbOpen = True Then dbc.Close()
            Throw New WrongSportVersionException()
        End If

        If dbOpen = True Then dbc.Close()
    End Sub
    ''' <summary>
    ''' Brings a file whose schema version is older than DB_VERSION, or missing, up to it. Version 1
    ''' is the first, so an older file only has the version recorded.
    ''' </summary>
    Private Sub UpdateDBVersion(ByVal dbc As VistaDBConnection)
        Dim dbOpen As Boolean = False
        If dbc.State <> ConnectionState.Open Then
            dbOpen = True
            dbc.Open()
        End If
        Dim cmd As New VistaDBCommand("Select ti_value from TEAMINFO where ti_name = @name", dbc)
        cmd.Parameters.AddWithValue("@name", "DBVersion")
        Dim version As Object = cmd.ExecuteScalar()
        ' Val reads the leading number of the stored text, so "0", or text with no number (which
        ' gives 0), counts as older than DB_VERSION 1. The row is deleted and then inserted
        ' instead of updated, so a missing row and an old row are handled the same way.
        If version Is Nothing OrElse Val(version) < DB_VERSION Then
            cmd = New VistaDBCommand("Delete from TEAMINFO where ti_name = @name", dbc)
            cmd.Parameters.AddWithValue("@name", "DBVersion")
            cmd.ExecuteNonQuery()
            cmd = New VistaDBCommand("Insert into TEAMINFO (ti_name, ti_value) values (@name, @value)", dbc)
            cmd.Parameters.AddWithValue("@name", "DBVersion")
            cmd.Parameters.AddWithValue("@value", CStr(DB_VERSION))
            cmd.ExecuteNonQuery()
        End If
        If dbOpen = True Then dbc.Close()
    End Sub
End Module

''' <summary>
''' Thrown by CheckSport when TEAMINFO's Version entry is missing or is not "FB". The parameterless
''' constructor leaves the default exception message.
''' </summary>
Public Class WrongSportVersionException
    Inherits Exception

    Sub New(ByVal ErrMsg As String)
        MyBase.New(ErrMsg)
    End Sub
    Public Sub New()
    End Sub

End Class
