' Describes one displayable statistic column: its group, short and long labels, the database
' column it reads, its sort direction, its number format and a related display bit column. The
' enums list the allowed values, but the properties store them as Integer, so callers convert with
' CType when reading them back as enum values.
Option Strict On

Public Class StatColumn

    ''' <summary>
    ''' Members count from 0, so a new StatColumn whose Group was never set reads as Passing.
    ''' </summary>
    Public Enum StatColumnGroup
        Passing
        Rushing
        Receiving
        Defense
        SpecialTeams
        Offense
        Team
    End Enum

    ''' <summary>
    ''' Descending is 0 and therefore the default for an unset SortDirection.
    ''' </summary>
    Public Enum StatColumnSortDirection
        Descending
        Ascending
    End Enum

    ''' <summary>
    ''' NoDecimal is 0, the default for an unset NumberFormat; the members are not ordered by
    ''' decimal places.
    ''' </summary>
    Public Enum StatColumnNumberFormat
        NoDecimal
        ThreePlaces
        TwoPlaces
        OnePlace
    End Enum

    Private mGroup As Integer
    Private mShortName As String
    Private mLongName As String
    Private mSortDirection As Integer
    Private mNumberFormat As Integer
    Private mColumnName As String
    Private mDisplayBitColumn As Integer

    Public Property DisplayBitColumn() As Integer
        Get
            Return mDisplayBitColumn
        End Get
        Set(ByVal value As Integer)
            mDisplayBitColumn = value
        End Set
    End Property

    Public Property SortDirection() As Integer
        Get
            Return mSortDirection
        End Get
        Set(ByVal value As Integer)
            mSortDirection = value
        End Set
    End Property

    Public Property NumberFormat() As Integer
        Get
            Return mNumberFormat
        End Get
        Set(ByVal value As Integer)
            mNumberFormat = value
        End Set
    End Property

    Public Property ColumnName() As String
        Get
            Return mColumnName
        End Get
        Set(ByVal value As String)
            mColumnName = value
        End Set
    End Property

    Public Property Group() As Integer
        Get
            Return mGroup
        End Get
        Set(ByVal value As Integer)
            mGroup = value
        End Set
    End Property

    Public Property ShortName() As String
        Get
            Return mShortName
        End Get
        Set(ByVal value As String)
            mShortName = value
        End Set
    End Property

    Public Property LongName() As String
        Get
            Return mLongName
        End Get
        Set(ByVal value As String)
            mLongName = value
        End Set
    End Property

End Class
