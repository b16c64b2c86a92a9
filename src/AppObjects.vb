''' <summary>
''' Abstract base for a collection of stored records: it loads them, indexes them, deletes them by
''' id, and offers a delete warning that is empty by default.
''' </summary>
Public MustInherit Class AppObjects
    Public MustOverride Sub GetObjects()
    Public MustOverride Sub DeleteObject(ByVal id As Integer)
    Public MustOverride ReadOnly Property Item(ByVal i As Integer) As AppObject
    Public Overridable ReadOnly Property DeleteWarningString() As String
        Get
            Return ""
        End Get
    End Property
    Public MustOverride ReadOnly Property Items() As ArrayList
    Public MustOverride ReadOnly Property Count() As Integer
End Class
