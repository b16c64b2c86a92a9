' Describes what a child form exposes to its ChildFormManager: a display name, whether multiple
' instances are allowed, its tool strip, and a Boolean looked up by form name.
Imports System.Windows.Forms
Public Interface IChildForm
    ReadOnly Property DisplayName() As String
    ReadOnly Property AllowMultiple() As Boolean
    Property ChildFormManager() As ChildFormManager
    ReadOnly Property ToolStrip() As ToolStrip
    ReadOnly Property MultipleFormName() As String
    ReadOnly Property Item(ByVal formName As String) As Boolean
End Interface
