''' <summary>
''' The child window for one kind of team record: the view's grid on the left, its edit boxes on the
''' right, and New, Save and Delete on the tool strip. One window per view is open at a time.
''' </summary>
Public Class frmDataViewer
    Implements IChildForm

    Private mViewType As DataViews
    Private mView As DataViewer
    Private mObjects As AppObjects
    Private mChildFormManager As ChildFormManager
    ''' <summary>
    ''' True while the grid is rebound, so the row changes that rebinding raises show nothing.
    ''' </summary>
    Private mLoading As Boolean = False

    Public Sub New(ByVal view As DataViews)
        InitializeComponent()
        mViewType = view
        Select Case view
            Case DataViews.CoachDataView
                mView = New CoachDataView() : mObjects = New Coaches(DBConnection) : Me.Text = "Coaches"
            Case DataViews.FieldDataView
                mView = New FieldDataView() : mObjects = New Fields(DBConnection) : Me.Text = "Fields"
            Case DataViews.GameDataView
                mView = New GameDataView() : mObjects = New Games(DBConnection) : Me.Text = "Games"
            Case DataViews.GameTypeDataView
                mView = New GameTypeDataView() : mObjects = New GameTypes(DBConnection) : Me.Text = "Seasons"
            Case DataViews.OpponentDataView
                mView = New OpponentDataView() : mObjects = New Opponents(DBConnection) : Me.Text = "Opponents"
            Case DataViews.PlayerDataView
                mView = New PlayerDataView() : mObjects = New Players(DBConnection) : Me.Text = "Players"
            Case DataViews.PracticeDataView
                mView = New PracticeDataView() : mObjects = New Practices(DBConnection) : Me.Text = "Practices"
        End Select
        mView.DBConn = DBConnection
        Dim viewControl As Control = CType(mView, Control)
        viewControl.Dock = DockStyle.Fill
        SplitContainer1.Panel2.Controls.Add(viewControl)
        ' The view keeps its grid hidden; it is shown here, on the left.
        mView.DataGrid.Parent = SplitContainer1.Panel1
        mView.DataGrid.Dock = DockStyle.Fill
        AddHandler mView.DataGrid.SelectionChanged, AddressOf DataGrid_SelectionChanged
    End Sub

    ''' <summary>
    ''' A fresh, unsaved record of the view's kind.
    ''' </summary>
    Private Function NewRecord() As AppObject
        Select Case mViewType
            Case DataViews.CoachDataView
                Dim c As New Coach(DBConnection) : c.NewCoach() : Return c
            Case DataViews.FieldDataView
                Dim f As New Field(DBConnection) : f.NewField() : Return f
            Case DataViews.GameDataView
                Dim g As New Game(DBConnection) : g.NewGame() : Return g
            Case DataViews.GameTypeDataView
                Dim gt As New GameType(DBConnection) : gt.NewGameType() : Return gt
            Case DataViews.OpponentDataView
                Dim o As New Opponent(DBConnection) : o.NewOpponent() : Return o
            Case DataViews.PlayerDataView
                Dim p As New Player(DBConnection) : p.NewPlayer() : Return p
            Case Else
                Dim pr As New Practice(DBConnection) : pr.NewPractice() : Return pr
        End Select
    End Function

    ''' <summary>
    ''' Reloads the list and selects the record with this id, or the first one; an empty list
    ''' starts a new record.
    ''' </summary>
    Private Sub LoadList(ByVal selectID As Integer)
        mObjects.GetObjects()
        mLoading = True
        mView.DataGrid.DataSource = mObjects.Items
        For Each row As DataGridViewRow In mView.DataGrid.Rows
            If CType(row.DataBoundItem, AppObject).ID = selectID Then
                mView.DataGrid.CurrentCell = row.Cells(0)
            End If
        Next
        mLoading = False
        If mView.DataGrid.CurrentRow Is Nothing Then
            NewItem()
        Else
            ShowCurrentRow()
        End If
    End Sub

    Private Sub ShowCurrentRow()
        mView.AppObject = CType(mView.DataGrid.CurrentRow.DataBoundItem, AppObject)
        mView.ShowViewer()
    End Sub

    Private Sub NewItem()
        mView.AppObject = NewRecord()
        mView.ShowViewer()
        mView.FocusOnFirstItem()
    End Sub

    Private Sub frmDataViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadList(-1)
    End Sub

    Private Sub frmDataViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub DataGrid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not mLoading AndAlso mView.DataGrid.CurrentRow IsNot Nothing Then
            ShowCurrentRow()
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        NewItem()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        mView.UpdateViewer()
        LoadList(mView.AppObject.ID)
    End Sub

    ''' <summary>
    ''' Asks first, with the collection's own warning where it has one. A record never saved has
    ''' nothing to delete.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim warning As String = mObjects.DeleteWarningString
        If warning = "" Then warning = "Are you sure you want to delete this record?"
        If MsgBox(warning, MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            If mView.AppObject.ID <> -1 Then mObjects.DeleteObject(mView.AppObject.ID)
            LoadList(-1)
        End If
    End Sub

#Region "IChildForm"
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    ''' <summary>
    ''' The view's name tells two of these windows apart.
    ''' </summary>
    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return mViewType.ToString()
        End Get
    End Property

    Public ReadOnly Property Item(ByVal formName As String) As Boolean Implements IChildForm.Item
        Get
            Return formName = MultipleFormName
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            Return tsRecords
        End Get
    End Property
#End Region

End Class
