Imports VistaDB.Provider

''' <summary>
''' The TEAMINFO table's name and value rows, read when made.
''' </summary>
Public Class TeamInfo
    Private ReadOnly mValues As New Dictionary(Of String, String)

    Public Sub New(ByVal conn As VistaDBConnection)
        Dim ds As New DataSet()
        Dim adapter As New VistaDBDataAdapter("Select ti_name, ti_value from TEAMINFO", conn)
        adapter.Fill(ds, "TEAMINFO")
        For Each row As DataRow In ds.Tables(0).Rows
            mValues(CStr(row("ti_name"))) = CheckDBNullString(row("ti_value"))
        Next
    End Sub
End Class
