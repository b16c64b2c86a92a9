' Declares a Windows Form that implements IChildForm and holds Krypton toolkit labels for a quick
' statistics view, grouped by the name prefixes lblDef, lblST and lblOff, along with a set of
' numbered KryptonLabel fields. Beyond the labels, the form keeps three private references: a
' StatViewCollection, one StatView and a ChildFormManager. None of them is given a value in its
' declaration, so each starts as Nothing when the form is constructed, and code that reads them
' must run after they have been assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuickStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every label is declared WithEvents, so handlers attached with Handles clauses follow the
    ''' field: assigning a new label instance to one of these fields detaches those handlers from
    ''' the old instance and attaches them to the new one. Friend access lets other code in the same
    ''' assembly read or set these labels directly.
    ''' </summary>
    Friend WithEvents lblDefSacks As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefTFL As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefInt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefIntTD As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefIntYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' KryptonLabel1 and the other numbered KryptonLabel fields have the same type, access and
    ''' WithEvents binding as the prefixed labels, and only their names set them apart.
    ''' </summary>
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefFF As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefFR As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefPenYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefPEn As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefFRTD As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefFRY As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel77 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPRLong As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPRFC As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPRAvg As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPRYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPR As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKR As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKRYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKRAvg As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKRLong As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPenYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPen As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPAT As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPATAtt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTFGLong As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTFG As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTFGA As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTBlkKck As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTFGBlk As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPuntAvg As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPuntI20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPunts As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPuntYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTPuntLong As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTFGPct As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Each name ending in G, here lblSTG, lblDefG and lblOffG, follows right after a numbered
    ''' KryptonLabel field, one such pair for each of the three prefixes.
    ''' </summary>
    Friend WithEvents KryptonLabel79 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTG As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel80 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDefG As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel81 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblOffG As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel82 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKOYds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKO As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel84 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel85 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSTKOAvg As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel87 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' Neither mStats nor mCurrentStat is assigned in its declaration, so both hold Nothing until
    ''' other code of the form sets them.
    ''' </summary>
    Private mStats As StatViewCollection
    Private mCurrentStat As StatView
    ''' <summary>
    ''' The form itself implements IChildForm and also holds this ChildFormManager reference, which,
    ''' like the two fields above it, begins as Nothing.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

End Class
