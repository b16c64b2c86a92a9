<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportParameterViewer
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
        Me.pnlBoolPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.chkValue = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlStatColumns = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.cmbStats = New System.Windows.Forms.ComboBox
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlGameChooser = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.cmbGameChooser = New System.Windows.Forms.ComboBox
        CType(Me.pnlBoolPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBoolPanel.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlStatColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStatColumns.SuspendLayout()
        CType(Me.pnlGameChooser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGameChooser.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBoolPanel
        '
        Me.pnlBoolPanel.Controls.Add(Me.chkValue)
        Me.pnlBoolPanel.Location = New System.Drawing.Point(216, 19)
        Me.pnlBoolPanel.Name = "pnlBoolPanel"
        Me.pnlBoolPanel.Size = New System.Drawing.Size(186, 38)
        Me.pnlBoolPanel.TabIndex = 3
        Me.pnlBoolPanel.Visible = False
        '
        'chkValue
        '
        Me.chkValue.Checked = False
        Me.chkValue.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me.chkValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkValue.Location = New System.Drawing.Point(0, 0)
        Me.chkValue.Name = "chkValue"
        Me.chkValue.Size = New System.Drawing.Size(186, 38)
        Me.chkValue.TabIndex = 2
        Me.chkValue.Values.ExtraText = ""
        Me.chkValue.Values.Image = Nothing
        Me.chkValue.Values.Text = ""
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlGameChooser)
        Me.KryptonPanel1.Controls.Add(Me.pnlStatColumns)
        Me.KryptonPanel1.Controls.Add(Me.pnlBoolPanel)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(404, 29)
        Me.KryptonPanel1.TabIndex = 4
        '
        'pnlStatColumns
        '
        Me.pnlStatColumns.Controls.Add(Me.cmbStats)
        Me.pnlStatColumns.Location = New System.Drawing.Point(99, 6)
        Me.pnlStatColumns.Name = "pnlStatColumns"
        Me.pnlStatColumns.Size = New System.Drawing.Size(336, 48)
        Me.pnlStatColumns.TabIndex = 5
        Me.pnlStatColumns.Visible = False
        '
        'cmbStats
        '
        Me.cmbStats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStats.FormattingEnabled = True
        Me.cmbStats.Location = New System.Drawing.Point(7, 7)
        Me.cmbStats.Name = "cmbStats"
        Me.cmbStats.Size = New System.Drawing.Size(299, 21)
        Me.cmbStats.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "KryptonLabel1"
        Me.Label1.Values.ExtraText = ""
        Me.Label1.Values.Image = Nothing
        Me.Label1.Values.Text = "KryptonLabel1"
        '
        'pnlGameChooser
        '
        Me.pnlGameChooser.Controls.Add(Me.cmbGameChooser)
        Me.pnlGameChooser.Location = New System.Drawing.Point(88, 13)
        Me.pnlGameChooser.Name = "pnlGameChooser"
        Me.pnlGameChooser.Size = New System.Drawing.Size(336, 48)
        Me.pnlGameChooser.TabIndex = 6
        Me.pnlGameChooser.Visible = False
        '
        'cmbGameChooser
        '
        Me.cmbGameChooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGameChooser.FormattingEnabled = True
        Me.cmbGameChooser.Location = New System.Drawing.Point(7, 7)
        Me.cmbGameChooser.Name = "cmbGameChooser"
        Me.cmbGameChooser.Size = New System.Drawing.Size(299, 21)
        Me.cmbGameChooser.TabIndex = 2
        '
        'ReportParameterViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "ReportParameterViewer"
        Me.Size = New System.Drawing.Size(404, 29)
        CType(Me.pnlBoolPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBoolPanel.ResumeLayout(False)
        Me.pnlBoolPanel.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.pnlStatColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStatColumns.ResumeLayout(False)
        CType(Me.pnlGameChooser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGameChooser.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBoolPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents chkValue As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlStatColumns As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cmbStats As System.Windows.Forms.ComboBox
    Friend WithEvents pnlGameChooser As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cmbGameChooser As System.Windows.Forms.ComboBox

End Class
