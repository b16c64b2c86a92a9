''' <summary>
''' Pairs a stored value with the text shown for it, both plain strings set through the constructor
''' or properties; the empty constructor leaves both Nothing.
''' </summary>
Public Class ListItem

    Private mValue As String
    Private mDisplay As String
    Public Property Value() As String
        Get
            Return mValue
        End Get
        Set(ByVal Value As String)
            mValue = Value
        End Set

    End Property

    Public Property Display() As String
        Get
            Return mDisplay
        End Get
        Set(ByVal Value As String)
            mDisplay = Value
        End Set

    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal Val As String, ByVal Display As String)
        mValue = Val
        mDisplay = Display
    End Sub


End Class
