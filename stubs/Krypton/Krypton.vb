' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), written for this project:
' each control derives from its Windows Forms counterpart and holds only the members the project
' calls. Values.Text is the shown text, a header group shows its heading above its Panel, a check
' set keeps one of its buttons checked. Palette and style values are kept, not drawn.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
    End Enum

    Public Enum LabelStyle
        NormalControl
        NormalPanel
        BoldPanel
    End Enum

    Public Enum ButtonStyle
        Standalone
        ButtonSpec
        Form
    End Enum

    Public Enum PaletteBackStyle
        ControlClient
        FormMain
        GridBackgroundList
        GridBackgroundSheet
        PanelAlternate
        PanelClient
        PanelLowProfile
    End Enum

    Public Enum PaletteBorderStyle
        ControlClient
        ButtonAlternate
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteGraphicsHint
        AntiAlias
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Far
    End Enum

    Public Enum DataGridViewStyle
        List
    End Enum

    Public Enum GridStyle
        List
    End Enum

    Public Enum HeaderGroupCollapsedTarget
        CollapsedToPrimary
    End Enum

    Public Enum HeaderStyle
        Primary
        Secondary
    End Enum

    Public Enum VisualOrientation
        Top
    End Enum

    ''' <summary>
    ''' The palette, state and style classes here only store what is assigned to them, and nothing
    ''' reads them for drawing, unlike Krypton, which paints its controls from these palette
    ''' settings.
    ''' </summary>
    Public Class PaletteText
        Public Property TextH As PaletteRelativeAlign
        Public Property TextV As PaletteRelativeAlign
    End Class

    Public Class PaletteBorder
        Public Property DrawBorders As PaletteDrawBorders
        Public Property GraphicsHint As PaletteGraphicsHint
        Public Property Rounding As Integer
    End Class

    Public Class PaletteState
        Public ReadOnly Property ShortText As New PaletteText
        Public ReadOnly Property LongText As New PaletteText
        Public ReadOnly Property Border As New PaletteBorder
        Public Property BackStyle As PaletteBackStyle
    End Class

    Public Class ImageStates
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
    End Class

    ''' <summary>
    ''' The content of a label or button; Text is its owner's shown text.
    ''' </summary>
    Public Class ContentValues
        Private ReadOnly mOwner As Control

        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Text As String
            Get
                Return mOwner.Text
            End Get
            Set(ByVal value As String)
                mOwner.Text = value
            End Set
        End Property
        ''' <summary>
        ''' ExtraText and Image are only stored here and never shown, unlike Krypton, which draws
        ''' them alongside the content's text.
        ''' </summary>
        Public Property ExtraText As String
        Public Property Image As Image
        Public ReadOnly Property ImageStates As New ImageStates
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
    End Class

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property ButtonStyle As ButtonStyle
        Public Property PaletteMode As PaletteMode
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public Property PaletteMode As PaletteMode
    End Class

    Public Class KryptonCheckButton
        Inherits CheckBox

        Public Sub New()
            Values = New ContentValues(Me)
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property ButtonStyle As ButtonStyle
        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    ''' <summary>
    ''' Keeps exactly one of its buttons checked: a click checks that button and unchecks the rest.
    ''' </summary>
    Public Class KryptonCheckSet
        Inherits Component

        Private mChecked As KryptonCheckButton
        Public Event CheckedButtonChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            CheckButtons = New CheckButtonCollection(Me)
        End Sub

        Public ReadOnly Property CheckButtons As CheckButtonCollection

        Public Property CheckedButton As KryptonCheckButton
            Get
                Return mChecked
            End Get
            Set(ByVal value As KryptonCheckButton)
                For Each b As KryptonCheckButton In CheckButtons
                    b.Checked = b Is value
                Next
                If value IsNot mChecked Then
                    mChecked = value
                    RaiseEvent CheckedButtonChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Friend Sub ButtonClicked(ByVal sender As Object, ByVal e As EventArgs)
            CheckedButton = CType(sender, KryptonCheckButton)
        End Sub

        Public Class CheckButtonCollection
            Inherits List(Of KryptonCheckButton)
            Private ReadOnly mSet As KryptonCheckSet

            Friend Sub New(ByVal owner As KryptonCheckSet)
                mSet = owner
            End Sub

            Public Shadows Sub Add(ByVal button As KryptonCheckButton)
                MyBase.Add(button)
                AddHandler button.Click, AddressOf mSet.ButtonClicked
            End Sub
        End Class
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Property PaletteMode As PaletteMode
        Public Property PanelBackStyle As PaletteBackStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A bordered container whose children go on its Panel.
    ''' </summary>
    Public Class KryptonGroup
        Inherits KryptonPanel

        Public Sub New()
            Panel.Dock = DockStyle.Fill
            Controls.Add(Panel)
        End Sub
        Public ReadOnly Property Panel As New KryptonPanel
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle
        Public ReadOnly Property StateNormal As New PaletteState
    End Class

    Public Class HeaderValues
        Private ReadOnly mHeader As Label

        Public Sub New(ByVal header As Label)
            mHeader = header
        End Sub

        Public Property Heading As String
            Get
                Return mHeader.Text
            End Get
            Set(ByVal value As String)
                mHeader.Text = value
            End Set
        End Property
        ''' <summary>
        ''' Description and Image are stored but never shown in this stub, while Krypton draws the
        ''' description in the header bar.
        ''' </summary>
        Public Property Description As String
        Public Property Image As Image
    End Class

    ''' <summary>
    ''' A group with its primary heading, then its secondary heading, shown in bars above its Panel.
    ''' </summary>
    Public Class KryptonHeaderGroup
        Inherits KryptonGroup

        Private ReadOnly mHeader As New Label With {.Dock = DockStyle.Top, .Height = 22, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Private ReadOnly mSecondHeader As New Label With {.Dock = DockStyle.Top, .Height = 18}

        Public Sub New()
            Controls.Add(mSecondHeader)
            Controls.Add(mHeader)
            ValuesPrimary = New HeaderValues(mHeader)
            ValuesSecondary = New HeaderValues(mSecondHeader)
        End Sub
        Public ReadOnly Property ValuesPrimary As HeaderValues
        Public ReadOnly Property ValuesSecondary As HeaderValues
        Public Property CollapseTarget As HeaderGroupCollapsedTarget
        ''' <summary>
        ''' HeaderPositionSecondary is stored but ignored, because the secondary bar here is always
        ''' docked at the top, whereas Krypton places that header where this property says.
        ''' </summary>
        Public Property HeaderPositionSecondary As VisualOrientation
        Public Property HeaderStylePrimary As HeaderStyle
        Public Property HeaderStyleSecondary As HeaderStyle

        Public Property HeaderVisiblePrimary As Boolean
            Get
                Return mHeader.Visible
            End Get
            Set(ByVal value As Boolean)
                mHeader.Visible = value
            End Set
        End Property
    End Class

    Public Class GridStyles
        Public Property Style As DataGridViewStyle
        Public Property StyleBackground As PaletteBackStyle
        Public Property StyleColumn As GridStyle
        Public Property StyleDataCells As GridStyle
        Public Property StyleRow As GridStyle
    End Class

    Public Class KryptonDataGridView
        Inherits DataGridView

        Public ReadOnly Property GridStyles As New GridStyles
        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    ''' <summary>
    ''' Holds the application's palette choice; nothing is drawn from it here.
    ''' </summary>
    Public Class KryptonManager
        Inherits Component
    End Class

End Namespace
