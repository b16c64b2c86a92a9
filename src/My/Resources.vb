Namespace My.Resources
    ''' <summary>
    ''' The project's own resources, embedded from the Resources folder: the create_db script NewDB
    ''' runs, the report definitions and the About box images.
    ''' </summary>
    Friend Module Resources
        Private Function Stream(ByVal name As String) As IO.Stream
            Return GetType(Resources).Assembly.GetManifestResourceStream(name)
        End Function

        Private Function Text(ByVal name As String) As String
            Using reader As New IO.StreamReader(Stream(name))
                Return reader.ReadToEnd()
            End Using
        End Function

        Friend ReadOnly Property create_db() As String
            Get
                Return Text("create_db")
            End Get
        End Property

        Friend ReadOnly Property Reports() As String
            Get
                Return Text("Reports")
            End Get
        End Property

        Friend ReadOnly Property LOGO_SMALL() As Bitmap
            Get
                Return New Bitmap(Stream("LOGO_SMALL"))
            End Get
        End Property

        Friend ReadOnly Property ICON_IMG() As Bitmap
            Get
                Return New Bitmap(Stream("ICON_IMG"))
            End Get
        End Property
    End Module
End Namespace
