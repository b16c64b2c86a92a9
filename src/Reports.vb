' Defines the report definitions loaded from the Reports XML resource. Each Report carries names,
' a query, a type and data type, display flags and a list of ReportParameter values.
' Reports.GetReports deserializes the whole set, and the default ItemsByType property filters it
' by report type and data type. A Report's FilterOptionsToShow bit mask decides which filter
' options apply. Setting the mask updates the eight read-only FilterOptions flags so that they
' always match it.
Imports System.Xml.Serialization
Imports System.xml

Public Class Report
    ''' <summary>
    ''' One bit per filter option, combined in FilterOptionsToShow; for example, GROUP_BY Or PLAYER
    ''' Or DATE gives &amp;H85, which is 133.
    ''' </summary>
    Public Const FILTER_OPTIONS_GROUP_BY As Integer = &H1
    Public Const FILTER_OPTIONS_SORT_BY As Integer = &H2
    Public Const FILTER_OPTIONS_PLAYER As Integer = &H4
    Public Const FILTER_OPTIONS_GAME As Integer = &H8
    Public Const FILTER_OPTIONS_OPPONENT As Integer = &H10
    Public Const FILTER_OPTIONS_SEASON As Integer = &H20
    Public Const FILTER_OPTIONS_LOCATION As Integer = &H40
    Public Const FILTER_OPTIONS_DATE As Integer = &H80

    Private mReportName As String
    Private mReportType As Integer
    Private mShortName As String
    Private mQuery As String
    Private mReportParameters As ReportParameters
    Private mReportFileName As String
    Private mDataType As Integer

    Private mShowTotalRow As Boolean = False

    Private mStatColumnChooser As Integer


    Private mFilterOptionsGroupBy As Boolean
    Private mFilterOptionsSortBy As Boolean
    Private mFilterOptionsPlayer As Boolean
    Private mFilterOptionsGame As Boolean
    Private mFilterOptionsOpponent As Boolean
    Private mFilterOptionsSeason As Boolean
    Private mFilterOptionsLocation As Boolean
    Private mFilterOptionsDate As Boolean

    ''' <summary>
    ''' Of the filter settings, only this mask is a read/write property, so XmlSerializer stores
    ''' just the mask. On load, its setter rebuilds the individual flags.
    ''' </summary>
    Private mFilterOptionsToShow As UInteger
    ''' <summary>
    ''' Stored as the enum but exposed by GroupBy as Integer, so any integer is accepted, including
    ''' values that no StatViewFilterGroupBy member names.
    ''' </summary>
    Private mGroupBy As StatViewFilter.StatViewFilterGroupBy
    Public Property GroupBy() As Integer
        Get
            Return mGroupBy
        End Get
        Set(ByVal Value As Integer)
            mGroupBy = Value
        End Set
    End Property
    Public ReadOnly Property FilterOptionsGroupBy() As Boolean
        Get
            Return mFilterOptionsGroupBy
        End Get
    End Property

    Public ReadOnly Property FilterOptionsSortBy() As Boolean
        Get
            Return mFilterOptionsSortBy
        End Get
    End Property
    Public ReadOnly Property FilterOptionsPlayer() As Boolean
        Get
            Return mFilterOptionsPlayer
        End Get
    End Property

    Public ReadOnly Property FilterOptionsGame() As Boolean
        Get
            Return mFilterOptionsGame
        End Get
    End Property

    Public ReadOnly Property FilterOptionsOpponent() As Boolean
        Get
            Return mFilterOptionsOpponent
        End Get
    End Property

    Public ReadOnly Property FilterOptionsSeason() As Boolean
        Get
            Return mFilterOptionsSeason
        End Get
    End Property

    Public ReadOnly Property FilterOptionsLocation() As Boolean
        Get
            Return mFilterOptionsLocation
        End Get
    End Property

    Public ReadOnly Property FilterOptionsDate() As Boolean
        Get
            Return mFilterOptionsDate
        End Get
    End Property

    Public Property FilterOptionsToShow() As UInteger
        Get
            Return mFilterOptionsToShow
        End Get
        Set(ByVal Value As UInteger)
            ' Each of the eight flags is recomputed from the new mask, so clearing a bit turns its
            ' flag back off. For example, setting 5 (&H1 Or &H4) turns on group-by and player and
            ' turns the other six off.
            mFilterOptionsToShow = Value
            If (mFilterOptionsToShow And FILTER_OPTIONS_GROUP_BY) <> 0 Then
                mFilterOptionsGroupBy = True
            Else
                mFilterOptionsGroupBy = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_SORT_BY) <> 0 Then
                mFilterOptionsSortBy = True
            Else
                mFilterOptionsSortBy = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_PLAYER) <> 0 Then
                mFilterOptionsPlayer = True
            Else
                mFilterOptionsPlayer = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_GAME) <> 0 Then
                mFilterOptionsGame = True
            Else
                mFilterOptionsGame = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_OPPONENT) <> 0 Then
                mFilterOptionsOpponent = True
            Else
                mFilterOptionsOpponent = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_SEASON) <> 0 Then
                mFilterOptionsSeason = True
            Else
                mFilterOptionsSeason = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_LOCATION) <> 0 Then
                mFilterOptionsLocation = True
            Else
                mFilterOptionsLocation = False
            End If

            If (mFilterOptionsToShow And FILTER_OPTIONS_DATE) <> 0 Then
                mFilterOptionsDate = True
            Else
                mFilterOptionsDate = False
            End If

        End Set
    End Property
    Public Property StatColumnChooser() As Integer
        Get
            Return mStatColumnChooser
        End Get
        Set(ByVal Value As Integer)
            mStatColumnChooser = Value
        End Set
    End Property

    Public Property ShowTotalRow() As Boolean
        Get
            Return mShowTotalRow
        End Get
        Set(ByVal Value As Boolean)
            mShowTotalRow = Value
        End Set
    End Property

    Public Property DataType() As Integer
        Get
            Return mDataType
        End Get
        Set(ByVal Value As Integer)
            mDataType = Value
        End Set
    End Property

    Public Property ReportFileName() As String
        Get
            Return mReportFileName
        End Get
        Set(ByVal Value As String)
            mReportFileName = Value
        End Set
    End Property

    Public Property ReportName() As String
        Get
            Return mReportName
        End Get
        Set(ByVal Value As String)
            mReportName = Value
        End Set
    End Property
    Public Property ReportType() As Integer
        Get
            Return mReportType
        End Get
        Set(ByVal Value As Integer)
            mReportType = Value
        End Set
    End Property
    Public Property ShortName() As String
        Get
            Return mShortName
        End Get
        Set(ByVal Value As String)
            mShortName = Value
        End Set
    End Property
    Public Property Query() As String
        Get
            Return mQuery
        End Get
        Set(ByVal Value As String)
            mQuery = Value
        End Set
    End Property

    Public Property ReportParameters() As ReportParameters
        Get
            Return mReportParameters
        End Get
        Set(ByVal Value As ReportParameters)
            mReportParameters = Value
        End Set
    End Property
End Class

#Region "Report Parameters"

''' <summary>
''' One named parameter of a report. ParameterType holds a ReportParameterType value as an Integer,
''' and Value holds the parameter's value as an Object.
''' </summary>
Public Class ReportParameter
    Public Enum ReportParameterType
        BooleanType = 0
        HiddenType = 1
        StatColumnType = 2
        GameChooserType = 3
        DateType = 4
    End Enum

    Private mParameterName As String
    Private mDisplayName As String
    ''' <summary>
    ''' Kept as an Integer, so a value outside ReportParameterType is stored exactly as given.
    ''' </summary>
    Private mParameterType As Integer
    Private mValue As Object

    Public Property Value() As Object
        Get
            Return mValue
        End Get
        Set(ByVal Val As Object)
            mValue = Val
        End Set
    End Property

    Public Property ParameterName() As String
        Get
            Return mParameterName
        End Get
        Set(ByVal Value As String)
            mParameterName = Value
        End Set
    End Property

    Public Property DisplayName() As String
        Get
            Return mDisplayName
        End Get
        Set(ByVal Value As String)
            mDisplayName = Value
        End Set
    End Property

    Public Property ParameterType() As Integer
        Get
            Return mParameterType
        End Get
        Set(ByVal Value As Integer)
            mParameterType = Value
        End Set
    End Property

End Class


#End Region

''' <summary>
''' Wraps the parameter list in its own class, so the XML nests a ReportParameters element with an
''' Items list inside it.
''' </summary>
Public Class ReportParameters
    Private mItems As List(Of ReportParameter) = New List(Of ReportParameter)

    Public Property Items() As List(Of ReportParameter)
        Get
            Return mItems
        End Get
        Set(ByVal Value As List(Of ReportParameter))
            mItems = Value
        End Set
    End Property

End Class

#Region "Reports Collection"

Public Class Reports

    Private mItems As List(Of Report) = New List(Of Report)
    ''' <summary>
    ''' These are the search keys for FindByType, because the Predicate it receives takes only the
    ''' Report. ItemsByType sets them just before each FindAll, so they hold the criteria of the
    ''' most recent lookup.
    ''' </summary>
    Private mReportTypeToFind As ReportType
    Private mReportDataTypeToFind As ReportDataType

    Public Shared Function GetReports() As Reports
        Dim reader As XmlSerializer = New XmlSerializer(GetType(Reports))
        ' The resource text is parsed as a whole XML document from a string. A malformed resource
        ' makes Deserialize throw InvalidOperationException.
        Return DirectCast(reader.Deserialize(New System.Xml.XmlTextReader(My.Resources.Reports, _
                                System.Xml.XmlNodeType.Document, Nothing)), Reports)
    End Function

    Public Sub New()

    End Sub
    Public Property Items() As List(Of Report)
        Get
            Return mItems
        End Get
        Set(ByVal Value As List(Of Report))
            mItems = Value
        End Set
    End Property
    Default Public ReadOnly Property ItemsByType(ByVal report_type As ReportType, ByVal data_type As ReportDataType) As List(Of Report)
        Get
            mReportTypeToFind = report_type
            mReportDataTypeToFind = data_type
            ' FindAll returns a new list of every Report that matches both keys; when nothing
            ' matches, the list is empty rather than Nothing.
            Return mItems.FindAll(New Predicate(Of Report)(AddressOf FindByType))
        End Get
    End Property

    Private Function FindByType(ByVal r As Report) As Boolean
        ' Report stores both values as Integer, so the comparison is against the enums' numeric
        ' values.
        If r.ReportType = mReportTypeToFind AndAlso r.DataType = mReportDataTypeToFind Then
            Return True
        Else
            Return False
        End If
    End Function
End Class

#End Region
