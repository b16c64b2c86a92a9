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

End Class
