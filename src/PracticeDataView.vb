Imports VistaDB.Provider

''' <summary>
''' Shows and edits one Practice; its field is picked from a list filled on Load.
''' </summary>
Public Class PracticeDataView
    Implements DataViewer

    ' Member Vars
    ' *************
    Private mPractice As Practice
    Private mConn As VistaDBConnection

#Region "DataViewer"
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mPractice Is Nothing = False Then
            With mPractice
                .PracticeDate = dtpPracticeDate.Value.Date
                .PracticeTime = txtPracticeTime.Text
                If cmbField.SelectedValue Is Nothing Then .FieldID = 0 Else .FieldID = CInt(cmbField.SelectedValue)
                .Notes = txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first, since mPractice is used without a Nothing check.
        mPractice.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mPractice Is Nothing = False Then
            With mPractice
                dtpPracticeDate.Value = .PracticeDate
                txtPracticeTime.Text = .PracticeTime
                SelectID(cmbField, .FieldID)
                txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mPractice
        End Get
        Set(ByVal Value As AppObject)
            mPractice = CType(Value, Practice)
        End Set
    End Property

    Public Property DBConn() As VistaDB.Provider.VistaDBConnection Implements DataViewer.DBConn
        Get
            Return mConn
        End Get
        Set(ByVal Value As VistaDB.Provider.VistaDBConnection)
            mConn = Value
        End Set
    End Property

    Private Sub PracticeDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mConn Is Nothing Then Exit Sub
        Dim fields As New Fields(mConn) : fields.GetObjects()
        Dim fieldList As New List(Of ListItem)
        If fields.Items IsNot Nothing Then
            For Each f As Field In fields.Items
                fieldList.Add(New ListItem(CStr(f.ID), f.Name))
            Next
        End If
        cmbField.DisplayMember = "Display"
        cmbField.ValueMember = "Value"
        cmbField.DataSource = fieldList
        SelectID(cmbField, 0)

        ' A record shown before the lists were filled gets its choices now.
        ShowViewer()
    End Sub
#End Region

    ''' <summary>
    ''' Selects the list item whose value is id; an id of 0, or one not in the list, selects nothing.
    ''' </summary>
    Private Sub SelectID(ByVal list As ComboBox, ByVal id As Integer)
        If id > 0 Then list.SelectedValue = CStr(id)
        If id <= 0 OrElse CStr(list.SelectedValue) <> CStr(id) Then
            ' A bound list moved off -1 can fall back to its first item, so -1 is set twice.
            list.SelectedIndex = -1
            list.SelectedIndex = -1
        End If
    End Sub

#Region "Properties"
    ''' <summary>
    ''' Datagrid for practices to display on the left.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property
#End Region

#Region "DataView Contracts"
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' dtpPracticeDate has TabIndex 0.
        dtpPracticeDate.Focus()
    End Sub
#End Region

End Class
