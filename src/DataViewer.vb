' Declares the contract for a viewer built around a Krypton data grid and a VistaDB connection,
' with numbered identifiers for eight kinds of data view.
Imports VistaDB.Provider
Public Interface DataViewer
    Property AppObject() As AppObject
    Property DBConn() As VistaDBConnection
    ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Sub ShowViewer()
    Sub UpdateViewer()
    Sub DeleteViewer()
    Sub FocusOnFirstItem()
End Interface
''' <summary>
''' Numbering starts at 1, so an unassigned DataViews variable, which holds 0, matches none of these
''' members.
''' </summary>
Public Enum DataViews
    CoachDataView = 1
    FieldDataView = 2
    GameDataView = 3
    GameTypeDataView = 4
    OpponentDataView = 5
    PlayerDataView = 6
    PracticeDataView = 7
    DrillDataView = 8
End Enum
