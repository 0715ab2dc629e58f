' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which cannot be had here:
' the style enums, the state objects behind StateCommon and the like, the palette and the manager.
' Control states tell their control when a value changes, so it shows the new look at once.
' Palette and manager only hold what the designers set.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>
    ''' This stub has no Inherit flag, unlike Krypton's enum, where Inherit lets a border take its
    ''' sides from the palette.
    ''' </summary>
    <Flags>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteColorStyle
        Inherit
        Solid
        LinearVertical
        GlassLowerTop50
    End Enum

    Public Enum PaletteImageStyle
        Inherit
        Stretch
        Tile
        TileFlipX
        TileFlipY
        TileFlipXY
        CenterMiddle
        TopLeft
    End Enum

    Public Enum PaletteGraphicsHint
        Inherit
        None
    End Enum

    Public Enum PaletteTextHint
        Inherit
        AntiAlias
        AntiAliasGridFit
    End Enum

    Public Enum PaletteTextTrim
        Inherit
        Hide
    End Enum

    Public Enum PaletteRectangleAlign
        Inherit
        Form
    End Enum

    Public Enum PaletteBackStyle
        Inherit
    End Enum

    Public Enum PaletteBorderStyle
        Inherit
    End Enum

    Public Enum InheritBool
        Inherit
        [True]
        [False]
    End Enum

    Public Enum PaletteMode
        [Global]
        Office2010Black
        SparklePurple
    End Enum

    Public Enum PaletteModeManager
        Custom
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicPanel
        TitleControl
    End Enum

    ''' <summary>Holds named values, the colours that back, border and text share among them; every
    ''' change calls the owner's action (if any).</summary>
    Public MustInherit Class PaletteNode
        Private ReadOnly values As New Dictionary(Of String, Object)
        Private ReadOnly changed As Action

        Friend Sub New(changed As Action)
            Me.changed = changed
        End Sub

        Protected Function GetValue(Of T)(fallback As T, <CallerMemberName> Optional name As String = Nothing) As T
            Dim v As Object = Nothing
            Return If(values.TryGetValue(name, v), CType(v, T), fallback)
        End Function

        Protected Sub SetValue(v As Object, <CallerMemberName> Optional name As String = Nothing)
            values(name) = v
            If changed IsNot Nothing Then changed()
        End Sub
        Public Property Color1 As Color
            Get
                Return GetValue(Color.Empty)
            End Get
            Set(value As Color)
                SetValue(value)
            End Set
        End Property
        Public Property Color2 As Color
            Get
                Return GetValue(Color.Empty)
            End Get
            Set(value As Color)
                SetValue(value)
            End Set
        End Property
        Public Property ColorStyle As PaletteColorStyle
            Get
                Return GetValue(PaletteColorStyle.Inherit)
            End Get
            Set(value As PaletteColorStyle)
                SetValue(value)
            End Set
        End Property
    End Class

    Public Class PaletteBack
        Inherits PaletteNode
        Friend Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
        Public Property GraphicsHint As PaletteGraphicsHint
            Get
                Return GetValue(PaletteGraphicsHint.Inherit)
            End Get
            Set(value As PaletteGraphicsHint)
                SetValue(value)
            End Set
        End Property
        Public Property Image As Image
            Get
                Return GetValue(Of Image)(Nothing)
            End Get
            Set(value As Image)
                SetValue(value)
            End Set
        End Property
        Public Property ImageStyle As PaletteImageStyle
            Get
                Return GetValue(PaletteImageStyle.Inherit)
            End Get
            Set(value As PaletteImageStyle)
                SetValue(value)
            End Set
        End Property
        Public Property ImageAlign As PaletteRectangleAlign
            Get
                Return GetValue(PaletteRectangleAlign.Inherit)
            End Get
            Set(value As PaletteRectangleAlign)
                SetValue(value)
            End Set
        End Property
    End Class

    Public Class PaletteBorder
        Inherits PaletteNode
        Friend Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
        Public Property DrawBorders As PaletteDrawBorders
            Get
                ' With nothing set, this stub returns all four sides, where Krypton gives Inherit.
                Return GetValue(PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom Or PaletteDrawBorders.Left Or PaletteDrawBorders.Right)
            End Get
            Set(value As PaletteDrawBorders)
                SetValue(value)
            End Set
        End Property
        Public Property GraphicsHint As PaletteGraphicsHint
            Get
                Return GetValue(PaletteGraphicsHint.Inherit)
            End Get
            Set(value As PaletteGraphicsHint)
                SetValue(value)
            End Set
        End Property
        Public Property Rounding As Integer
            Get
                Return GetValue(0)
            End Get
            Set(value As Integer)
                SetValue(value)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return GetValue(0)
            End Get
            Set(value As Integer)
                SetValue(value)
            End Set
        End Property
    End Class

    Public Class PaletteText
        Inherits PaletteNode
        Friend Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
        Public Property Font As Font
            Get
                Return GetValue(Of Font)(Nothing)
            End Get
            Set(value As Font)
                SetValue(value)
            End Set
        End Property
        Public Property Hint As PaletteTextHint
            Get
                Return GetValue(PaletteTextHint.Inherit)
            End Get
            Set(value As PaletteTextHint)
                SetValue(value)
            End Set
        End Property
        Public Property Trim As PaletteTextTrim
            Get
                Return GetValue(PaletteTextTrim.Inherit)
            End Get
            Set(value As PaletteTextTrim)
                SetValue(value)
            End Set
        End Property
    End Class

    ''' <summary>The text part of a state (a label's StateCommon, a button's Content).</summary>
    Public Class PaletteContent
        Public ReadOnly Property ShortText As PaletteText
        Friend Sub New(Optional changed As Action = Nothing)
            ShortText = New PaletteText(changed)
        End Sub
    End Class

    ''' <summary>Back, border and content of a control (or of a palette entry).</summary>
    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As PaletteBorder
        Public ReadOnly Property Content As PaletteContent
        Friend Sub New(Optional changed As Action = Nothing)
            Back = New PaletteBack(changed)
            Border = New PaletteBorder(changed)
            Content = New PaletteContent(changed)
        End Sub
    End Class

    ''' <summary>A KryptonForm's look; the title bar is the system's, so this only holds.</summary>
    Public Class PaletteFormState
        Public ReadOnly Property Border As New PaletteBorder(Nothing)
        Public ReadOnly Property Header As New PaletteState()
        Public Property OverlayHeaders As InheritBool
    End Class

    ''' <summary>Applies state values to the Windows Forms properties that show them.</summary>
    Friend Module Styles
        ''' <summary>
        ''' Only Color1 reaches the control here: Color2, ColorStyle, GraphicsHint and ImageAlign
        ''' are held but never drawn, whereas Krypton uses Color2 and ColorStyle to paint gradients
        ''' from Color1.
        ''' </summary>
        Sub ApplyBack(c As Control, b As PaletteBack)
            c.BackColor = b.Color1
            c.BackgroundImage = b.Image
            c.BackgroundImageLayout = Layout(b.ImageStyle)
        End Sub

        ''' <summary>
        ''' Hint and Trim are held but never used here; only Color1 and a set Font reach the
        ''' control, while Krypton draws text with them.
        ''' </summary>
        Sub ApplyText(c As Control, t As PaletteText)
            c.ForeColor = t.Color1
            If t.Font IsNot Nothing Then c.Font = t.Font
        End Sub

        Function Layout(style As PaletteImageStyle) As ImageLayout
            Select Case style
                Case PaletteImageStyle.Stretch : Return ImageLayout.Stretch
                Case PaletteImageStyle.CenterMiddle : Return ImageLayout.Center
                Case PaletteImageStyle.TopLeft : Return ImageLayout.None
                ' Inherit and the three flip styles all give a plain tile here, while Krypton's
                ' flip styles mirror every other tile.
                Case Else : Return ImageLayout.Tile
            End Select
        End Function
    End Module

    Public Class KryptonPalette
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property BasePaletteMode As PaletteMode
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles()
        Public ReadOnly Property ContextMenu As New PaletteContextMenu()
        Public ReadOnly Property InputControlStyles As New PaletteInputControlStyles()
        Public ReadOnly Property ToolMenuStatus As New PaletteToolMenuStatus()
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonStandalone As New PaletteButtonStyle()
    End Class

    Public Class PaletteButtonStyle
        Public ReadOnly Property StateCommon As New PaletteState()
        Public ReadOnly Property StateDisabled As New PaletteState()
        Public ReadOnly Property StatePressed As New PaletteState()
        Public ReadOnly Property StateTracking As New PaletteState()
        Public ReadOnly Property StateCheckedNormal As New PaletteState()
        Public ReadOnly Property StateCheckedPressed As New PaletteState()
        Public ReadOnly Property StateCheckedTracking As New PaletteState()
        Public ReadOnly Property OverrideDefault As New PaletteState()
        Public ReadOnly Property OverrideFocus As New PaletteState()
    End Class

    Public Class PaletteContextMenu
        Public ReadOnly Property StateCommon As New PaletteContextMenuState()
    End Class

    Public Class PaletteContextMenuState
        Public ReadOnly Property ControlInner As New PaletteState()
        Public ReadOnly Property Heading As New PaletteState()
        Public ReadOnly Property ItemHighlight As New PaletteState()
    End Class

    Public Class PaletteInputControlStyles
        Public ReadOnly Property InputControlStandalone As New PaletteInputControlStyle()
    End Class

    Public Class PaletteInputControlStyle
        Public ReadOnly Property StateCommon As New PaletteState()
    End Class

    Public Class PaletteToolMenuStatus
        Public ReadOnly Property Menu As New PaletteMenuColors()
        Public ReadOnly Property Separator As New PaletteSeparatorColors()
        Public Property UseRoundedEdges As InheritBool
    End Class

    Public Class PaletteMenuColors
        Public Property MenuItemBorder As Color
        Public Property MenuItemSelected As Color
    End Class

    Public Class PaletteSeparatorColors
        Public Property SeparatorDark As Color
        Public Property SeparatorLight As Color
    End Class

    Public Class KryptonManager
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager
    End Class

End Namespace
