<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameDataView
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dtpGameDate = New System.Windows.Forms.DateTimePicker()
        Me.txtGameTime = New System.Windows.Forms.TextBox()
        Me.cmbOpponent = New System.Windows.Forms.ComboBox()
        Me.cmbField = New System.Windows.Forms.ComboBox()
        Me.cmbGameType = New System.Windows.Forms.ComboBox()
        Me.chkHomeTeam = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.DG = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.GameDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpponentNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpGameDate
        '
        Me.dtpGameDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpGameDate.Location = New System.Drawing.Point(94, 3)
        Me.dtpGameDate.Name = "dtpGameDate"
        Me.dtpGameDate.Size = New System.Drawing.Size(100, 20)
        Me.dtpGameDate.TabIndex = 0
        '
        'txtGameTime
        '
        Me.txtGameTime.Location = New System.Drawing.Point(94, 29)
        Me.txtGameTime.MaxLength = 20
        Me.txtGameTime.Name = "txtGameTime"
        Me.txtGameTime.Size = New System.Drawing.Size(100, 20)
        Me.txtGameTime.TabIndex = 1
        '
        'cmbOpponent
        '
        Me.cmbOpponent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpponent.FormattingEnabled = True
        Me.cmbOpponent.Location = New System.Drawing.Point(94, 55)
        Me.cmbOpponent.Name = "cmbOpponent"
        Me.cmbOpponent.Size = New System.Drawing.Size(200, 21)
        Me.cmbOpponent.TabIndex = 2
        '
        'cmbField
        '
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbField.FormattingEnabled = True
        Me.cmbField.Location = New System.Drawing.Point(94, 82)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Size = New System.Drawing.Size(200, 21)
        Me.cmbField.TabIndex = 3
        '
        'cmbGameType
        '
        Me.cmbGameType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGameType.FormattingEnabled = True
        Me.cmbGameType.Location = New System.Drawing.Point(94, 109)
        Me.cmbGameType.Name = "cmbGameType"
        Me.cmbGameType.Size = New System.Drawing.Size(200, 21)
        Me.cmbGameType.TabIndex = 4
        '
        'chkHomeTeam
        '
        Me.chkHomeTeam.Location = New System.Drawing.Point(94, 136)
        Me.chkHomeTeam.Name = "chkHomeTeam"
        Me.chkHomeTeam.Size = New System.Drawing.Size(100, 20)
        Me.chkHomeTeam.TabIndex = 5
        Me.chkHomeTeam.Values.Text = "Home game"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(94, 162)
        Me.txtNotes.MaxLength = 1024
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(346, 80)
        Me.txtNotes.TabIndex = 6
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpGameDate)
        Me.KryptonPanel1.Controls.Add(Me.txtGameTime)
        Me.KryptonPanel1.Controls.Add(Me.cmbOpponent)
        Me.KryptonPanel1.Controls.Add(Me.cmbField)
        Me.KryptonPanel1.Controls.Add(Me.cmbGameType)
        Me.KryptonPanel1.Controls.Add(Me.chkHomeTeam)
        Me.KryptonPanel1.Controls.Add(Me.txtNotes)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(450, 245)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.DG)
        Me.KryptonPanel2.Location = New System.Drawing.Point(330, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(96, 69)
        Me.KryptonPanel2.TabIndex = 13
        Me.KryptonPanel2.Visible = False
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        Me.DG.AutoGenerateColumns = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GameDateDataGridViewTextBoxColumn, Me.OpponentNameDataGridViewTextBoxColumn, Me.FieldNameDataGridViewTextBoxColumn})
        Me.DG.DataSource = Me.GameBindingSource
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Location = New System.Drawing.Point(0, 0)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.Size = New System.Drawing.Size(96, 69)
        Me.DG.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.DG.TabIndex = 0
        '
        'GameDateDataGridViewTextBoxColumn
        '
        Me.GameDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.GameDateDataGridViewTextBoxColumn.DataPropertyName = "GameDate"
        DataGridViewCellStyle1.Format = "d"
        Me.GameDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.GameDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.GameDateDataGridViewTextBoxColumn.MinimumWidth = 70
        Me.GameDateDataGridViewTextBoxColumn.Name = "GameDateDataGridViewTextBoxColumn"
        Me.GameDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OpponentNameDataGridViewTextBoxColumn
        '
        Me.OpponentNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.OpponentNameDataGridViewTextBoxColumn.DataPropertyName = "OpponentName"
        Me.OpponentNameDataGridViewTextBoxColumn.HeaderText = "Opponent"
        Me.OpponentNameDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.OpponentNameDataGridViewTextBoxColumn.Name = "OpponentNameDataGridViewTextBoxColumn"
        Me.OpponentNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FieldNameDataGridViewTextBoxColumn
        '
        Me.FieldNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.FieldNameDataGridViewTextBoxColumn.DataPropertyName = "FieldName"
        Me.FieldNameDataGridViewTextBoxColumn.HeaderText = "Field"
        Me.FieldNameDataGridViewTextBoxColumn.MinimumWidth = 75
        Me.FieldNameDataGridViewTextBoxColumn.Name = "FieldNameDataGridViewTextBoxColumn"
        Me.FieldNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GameBindingSource
        '
        Me.GameBindingSource.DataSource = GetType(Game)
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 19)
        Me.KryptonLabel1.TabIndex = 7
        Me.KryptonLabel1.Values.Text = "Date:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 29)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(39, 19)
        Me.KryptonLabel2.TabIndex = 8
        Me.KryptonLabel2.Values.Text = "Time:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 55)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(63, 19)
        Me.KryptonLabel3.TabIndex = 9
        Me.KryptonLabel3.Values.Text = "Opponent:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 82)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(45, 19)
        Me.KryptonLabel4.TabIndex = 10
        Me.KryptonLabel4.Values.Text = "Field:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 109)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(51, 19)
        Me.KryptonLabel5.TabIndex = 11
        Me.KryptonLabel5.Values.Text = "Season:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 162)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(45, 19)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "Notes:"
        '
        'GameDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "GameDataView"
        Me.Size = New System.Drawing.Size(450, 245)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpGameDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtGameTime As System.Windows.Forms.TextBox
    Friend WithEvents cmbOpponent As System.Windows.Forms.ComboBox
    Friend WithEvents cmbField As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGameType As System.Windows.Forms.ComboBox
    Friend WithEvents chkHomeTeam As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DG As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents GameDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpponentNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GameBindingSource As System.Windows.Forms.BindingSource

End Class
