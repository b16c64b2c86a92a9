''' <summary>
''' Report is 0, so it is the default of any unassigned ReportType.
''' </summary>
Public Enum ReportType
    Report = 0 'This one is always 0
    Excel = 1
End Enum
