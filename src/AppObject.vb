''' <summary>
''' Abstract base for a single stored record that can be updated, deleted and identified.
''' </summary>
Public MustInherit Class AppObject
    Public MustOverride Sub Delete()
    Public MustOverride Sub Update()
    Public MustOverride ReadOnly Property ID() As Integer
End Class
