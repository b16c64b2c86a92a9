Imports ComponentFactory.Krypton.Toolkit
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGameStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    ''' <summary>
    ''' Keep InitializeComponent as the first call. The control fields below have no initializers,
    ''' so they are Nothing until assigned. Setup code placed before this call would throw
    ''' NullReferenceException on any of them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True. On the finalizer path the objects
        ' it holds may already have been finalized and must not be touched. The Nothing test
        ' covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Call this whether disposing is True or False. The base Form releases the window handle
        ' here and, when disposing, its child controls. Leaving it out leaks the handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtDefFumRecTD As System.Windows.Forms.TextBox
    Friend WithEvents txtDefFumRecYds As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtSTPAT As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPATAtt As System.Windows.Forms.TextBox
    Friend WithEvents txtSTFGLong As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel73 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel74 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel75 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel76 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtSTFGM As System.Windows.Forms.TextBox
    Friend WithEvents txtSTFGAtt As System.Windows.Forms.TextBox
    Friend WithEvents txtSTBK As System.Windows.Forms.TextBox
    Friend WithEvents txtSTFGBlk As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtSTPenYds As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPen As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPuntI20 As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPuntYds As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPuntLong As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel60 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkSTPlayed As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkDefPlayed As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkOffPlayed As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The overtime boxes are separate from the four quarter boxes. Adding up quarters 1 to 4 alone
    ''' leaves overtime points out of a game total.
    ''' </summary>
    Friend WithEvents txtVisitorOT As System.Windows.Forms.TextBox
    Friend WithEvents txtHomeOT As System.Windows.Forms.TextBox
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeaderGroup3 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtSTKOYds As System.Windows.Forms.TextBox
    Friend WithEvents txtSTKO As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' These three fields start as Nothing, and nothing in this class body assigns them. Code that
    ''' reads them must handle Nothing until they are set.
    ''' </summary>
    Private mChildFormManager As ChildFormManager
    Private mCurrentStat As Stat
    Private mCurrentGame As Game

    Friend WithEvents cmbGame As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPlayer As System.Windows.Forms.ComboBox
    Friend WithEvents txtPen As System.Windows.Forms.TextBox
    Friend WithEvents txtPassLong As System.Windows.Forms.TextBox
    Friend WithEvents txtPassFD As System.Windows.Forms.TextBox
    Friend WithEvents txtPenYds As System.Windows.Forms.TextBox
    Friend WithEvents txtRecRec As System.Windows.Forms.TextBox
    Friend WithEvents txtRecYds As System.Windows.Forms.TextBox
    Friend WithEvents txtRecLong As System.Windows.Forms.TextBox
    Friend WithEvents txtRecYAC As System.Windows.Forms.TextBox
    Friend WithEvents txtRecTD As System.Windows.Forms.TextBox
    Friend WithEvents txtPassAtt As System.Windows.Forms.TextBox
    Friend WithEvents txtPassComp As System.Windows.Forms.TextBox
    Friend WithEvents txtPassYds As System.Windows.Forms.TextBox
    Friend WithEvents txtPassTD As System.Windows.Forms.TextBox
    Friend WithEvents txtPassInt As System.Windows.Forms.TextBox
    Friend WithEvents txtPassSck As System.Windows.Forms.TextBox
    Friend WithEvents txtDefSacks As System.Windows.Forms.TextBox
    Friend WithEvents txtDefSolo As System.Windows.Forms.TextBox
    Friend WithEvents txtDefAst As System.Windows.Forms.TextBox
    Friend WithEvents txtDefTFL As System.Windows.Forms.TextBox
    Friend WithEvents txtDefInt As System.Windows.Forms.TextBox
    Friend WithEvents txtDefIntYds As System.Windows.Forms.TextBox
    Friend WithEvents txtDefIntTD As System.Windows.Forms.TextBox
    Friend WithEvents txtDefFF As System.Windows.Forms.TextBox
    Friend WithEvents txtDefPenYds As System.Windows.Forms.TextBox
    Friend WithEvents txtDefPen As System.Windows.Forms.TextBox
    Friend WithEvents txtDefFR As System.Windows.Forms.TextBox
    Friend WithEvents txtSTKRYds As System.Windows.Forms.TextBox
    Friend WithEvents txtSTKRLong As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPR As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPRYds As System.Windows.Forms.TextBox
    Friend WithEvents txtHome1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVisitor2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVisitor3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVisitor4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVisitor1 As System.Windows.Forms.TextBox
    Friend WithEvents txtHome2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHome3 As System.Windows.Forms.TextBox
    Friend WithEvents txtHome4 As System.Windows.Forms.TextBox
    Friend WithEvents cmbDefSacks As System.Windows.Forms.ComboBox
    Friend WithEvents txtSTKR As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPRFC As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPRLong As System.Windows.Forms.TextBox
    Friend WithEvents txtSTPunts As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHome As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVisitor As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlCheckBoxPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnST As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnOffense As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents pnlOffense As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlDefense As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlST As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel49 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblHomeScore As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVisitorScore As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtPassPAT As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnDefense As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents txtSckYL As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel59 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRecPAT As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel64 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRecFD As System.Windows.Forms.TextBox
    Friend WithEvents txtRecAtt As System.Windows.Forms.TextBox
    Friend WithEvents txtRecDrops As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel62 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel63 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRushPAT As System.Windows.Forms.TextBox
    Friend WithEvents txtRushLost As System.Windows.Forms.TextBox
    Friend WithEvents txtRushFum As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel65 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel66 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel67 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRushFD As System.Windows.Forms.TextBox
    Friend WithEvents txtRushLong As System.Windows.Forms.TextBox
    Friend WithEvents txtRushTD As System.Windows.Forms.TextBox
    Friend WithEvents txtRushYds As System.Windows.Forms.TextBox
    Friend WithEvents txtRushAtt As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel68 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel69 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel70 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel71 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel72 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
