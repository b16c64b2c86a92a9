<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReports
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsReports = New System.Windows.Forms.ToolStrip()
        Me.btnRun = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lstReports = New System.Windows.Forms.ListBox()
        Me.dgvResults = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.pnlFields = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlParameters = New System.Windows.Forms.FlowLayoutPanel()
        Me.Filter1 = New FootballStatManager.Filter()
        Me.tsReports.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsReports
        '
        Me.tsReports.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRun})
        Me.tsReports.Location = New System.Drawing.Point(0, 0)
        Me.tsReports.Name = "tsReports"
        Me.tsReports.Size = New System.Drawing.Size(900, 25)
        Me.tsReports.TabIndex = 0
        '
        'btnRun
        '
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Text = "Run"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lstReports)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvResults)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlFields)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlParameters)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Filter1)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 575)
        Me.SplitContainer1.SplitterDistance = 180
        Me.SplitContainer1.TabIndex = 1
        '
        'lstReports
        '
        Me.lstReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstReports.Name = "lstReports"
        Me.lstReports.TabIndex = 0
        '
        'dgvResults
        '
        Me.dgvResults.AllowUserToAddRows = False
        Me.dgvResults.AllowUserToDeleteRows = False
        Me.dgvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvResults.Name = "dgvResults"
        Me.dgvResults.ReadOnly = True
        Me.dgvResults.TabIndex = 3
        '
        'pnlFields
        '
        Me.pnlFields.AutoScroll = True
        Me.pnlFields.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFields.Name = "pnlFields"
        Me.pnlFields.Size = New System.Drawing.Size(716, 110)
        Me.pnlFields.TabIndex = 2
        '
        'pnlParameters
        '
        Me.pnlParameters.AutoSize = True
        Me.pnlParameters.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlParameters.Name = "pnlParameters"
        Me.pnlParameters.TabIndex = 1
        '
        'Filter1
        '
        Me.Filter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Filter1.Name = "Filter1"
        Me.Filter1.Size = New System.Drawing.Size(716, 130)
        Me.Filter1.TabIndex = 0
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.tsReports)
        Me.Name = "frmReports"
        Me.Text = "Reports"
        Me.tsReports.ResumeLayout(False)
        Me.tsReports.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsReports As System.Windows.Forms.ToolStrip
    Friend WithEvents btnRun As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lstReports As System.Windows.Forms.ListBox
    Friend WithEvents dgvResults As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents pnlFields As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlParameters As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Filter1 As FootballStatManager.Filter
End Class
