' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which cannot be had here:
' each Krypton control is the Windows Forms control of the same kind. Values.Text is the control's
' text; StateCommon colours, fonts and images go to BackColor, ForeColor, Font and BackgroundImage.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>A control's content: Text is the control's own text.</summary>
    Public Class ControlValues
        Private ReadOnly owner As Control

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text As String
            Get
                If TypeOf owner Is KryptonButton Then Return DirectCast(owner, KryptonButton).FullText
                Return owner.Text
            End Get
            Set(value As String)
                If TypeOf owner Is KryptonButton Then
                    DirectCast(owner, KryptonButton).FullText = value
                Else
                    owner.Text = value
                End If
            End Set
        End Property

        ''' <summary>Held only: a second line of text that Windows Forms controls have no place for.</summary>
        Public Property ExtraText As String = ""

        Public Property Image As Image
            Get
                Dim o As Object = owner
                Return o.Image
            End Get
            Set(value As Image)
                Dim o As Object = owner
                o.Image = value
            End Set
        End Property
    End Class

    Public Class KryptonButton
        Inherits Button

        Private shownText As String = ""

        Public ReadOnly Property StateCommon As PaletteState
        Public ReadOnly Property Values As ControlValues
        ''' <summary>Opens on a right click.</summary>
        Public Property KryptonContextMenu As KryptonContextMenu

        Public Sub New()
            StateCommon = New PaletteState(AddressOf ApplyStyle)
            Values = New ControlValues(Me)
        End Sub

        Private ReadOnly Property TextHidden As Boolean
            Get
                Return StateCommon IsNot Nothing AndAlso StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            End Get
        End Property

        ''' <summary>The text, also while ShortText.Trim = Hide keeps it off the button.</summary>
        Friend Property FullText As String
            Get
                Return shownText
            End Get
            Set(value As String)
                shownText = value
                MyBase.Text = If(TextHidden, "", value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not TextHidden Then shownText = Text
            MyBase.OnTextChanged(e)
        End Sub

        Friend Overridable Sub ApplyStyle()
            Styles.ApplyBack(Me, StateCommon.Back)
            Styles.ApplyText(Me, StateCommon.Content.ShortText)
            FullText = shownText
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Right AndAlso KryptonContextMenu IsNot Nothing Then
                KryptonContextMenu.Show(PointToScreen(e.Location))
            End If
        End Sub
    End Class

    ''' <summary>A button that stays pressed (darker) while Checked; a click toggles it.</summary>
    Public Class KryptonCheckButton
        Inherits KryptonButton

        Private isChecked As Boolean
        Friend CheckSet As KryptonCheckSet

        Public Event CheckedChanged As EventHandler
        Public Property Palette As KryptonPalette
        Public Property PaletteMode As PaletteMode

        Public Property Checked As Boolean
            Get
                Return isChecked
            End Get
            Set(value As Boolean)
                If value = isChecked Then Return
                If Not value AndAlso CheckSet IsNot Nothing AndAlso Not CheckSet.MayUncheck(Me) Then Return
                isChecked = value
                ApplyStyle()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                If value AndAlso CheckSet IsNot Nothing Then CheckSet.ButtonChecked(Me)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Friend Overrides Sub ApplyStyle()
            MyBase.ApplyStyle()
            If Palette IsNot Nothing Then
                ' The palette's standalone button colours: text and back, the checked back while checked.
                Dim styl As PaletteButtonStyle = Palette.ButtonStyles.ButtonStandalone
                Styles.ApplyText(Me, styl.StateCommon.Content.ShortText)
                Styles.ApplyBack(Me, If(isChecked, styl.StateCheckedNormal, styl.StateCommon).Back)
            ElseIf isChecked Then
                BackColor = ControlPaint.Dark(If(StateCommon.Back.Color1.IsEmpty, SystemColors.Control, StateCommon.Back.Color1))
            End If
        End Sub

        ''' <summary>The designer fills the palette after handing it over, so it is shown once the button is made.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyStyle()
        End Sub
    End Class

    ''' <summary>Keeps exactly one of its check buttons checked.</summary>
    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize

        Private current As KryptonCheckButton
        Private switching As Boolean

        Public ReadOnly Property CheckButtons As CheckButtonCollection

        Public Sub New(container As IContainer)
            container.Add(Me)
            CheckButtons = New CheckButtonCollection(Me)
        End Sub

        Public Property CheckedButton As KryptonCheckButton
            Get
                Return current
            End Get
            Set(value As KryptonCheckButton)
                value.Checked = True
            End Set
        End Property

        Friend Function MayUncheck(b As KryptonCheckButton) As Boolean
            Return switching OrElse b IsNot current
        End Function

        Friend Sub ButtonChecked(b As KryptonCheckButton)
            current = b
            switching = True
            For Each other In CheckButtons
                If other IsNot b Then other.Checked = False
            Next
            switching = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            ' Nothing to hold back: buttons take part as soon as they are added.
        End Sub

        ''' <summary>After the designer's setup, one button is checked (the first if none was).</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If current Is Nothing AndAlso CheckButtons.Count > 0 Then CheckButtons(0).Checked = True
        End Sub
    End Class

    Public Class CheckButtonCollection
        Inherits Collection(Of KryptonCheckButton)

        Private ReadOnly owner As KryptonCheckSet

        Friend Sub New(owner As KryptonCheckSet)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As KryptonCheckButton)
            MyBase.InsertItem(index, item)
            item.CheckSet = owner
            If item.Checked Then owner.ButtonChecked(item)
        End Sub
    End Class

    ''' <summary>A button that opens its KryptonContextMenu under itself when clicked.</summary>
    Public Class KryptonDropButton
        Inherits KryptonButton

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If KryptonContextMenu IsNot Nothing Then KryptonContextMenu.Show(PointToScreen(New Point(0, Height)))
        End Sub
    End Class

    Public Class ContextPositionMenuArgs
        Inherits CancelEventArgs
    End Class

    Public Class ColorEventArgs
        Inherits EventArgs
        Public ReadOnly Property Color As Color
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
    End Class

    ''' <summary>A button showing its colour in a bar; a click raises DropDown, then offers a ColorDialog.</summary>
    Public Class KryptonColorButton
        Inherits KryptonButton

        Private colour As Color = Color.Black

        Public Event DropDown As EventHandler(Of ContextPositionMenuArgs)
        Public Event SelectedColorChanged As EventHandler(Of ColorEventArgs)

        Public Property SelectedColor As Color
            Get
                Return colour
            End Get
            Set(value As Color)
                If value = colour Then Return
                colour = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, New ColorEventArgs(value))
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            PickColor()
        End Sub

        ''' <summary>What a click does: raises DropDown, then takes the given colour, or without one
        ''' the colour chosen in a ColorDialog (Cancel keeps the current one).</summary>
        Public Sub PickColor(Optional chosen As Color? = Nothing)
            Dim args As New ContextPositionMenuArgs()
            RaiseEvent DropDown(Me, args)
            If args.Cancel Then Return
            If chosen.HasValue Then
                SelectedColor = chosen.Value
                Return
            End If
            Using dialog As New ColorDialog()
                dialog.Color = SelectedColor
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = dialog.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New SolidBrush(colour)
                e.Graphics.FillRectangle(brush, 4, Height - 8, Width - 8, 4)
            End Using
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label

        Private style As LabelStyle

        Public ReadOnly Property StateCommon As PaletteContent
        Public ReadOnly Property Values As ControlValues

        Public Sub New()
            AutoSize = True
            BackColor = Color.Transparent
            StateCommon = New PaletteContent(AddressOf ApplyStyle)
            Values = New ControlValues(Me)
        End Sub

        ''' <summary>Title: larger and bold; Bold; Italic; Normal: the usual font.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return style
            End Get
            Set(value As LabelStyle)
                style = value
                ApplyStyle()
            End Set
        End Property

        Private Sub ApplyStyle()
            Dim f As Font = StateCommon.ShortText.Font
            If f Is Nothing Then
                Dim d As Font = Control.DefaultFont
                Select Case style
                    Case Global.ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
                        f = New Font(d.FontFamily, d.Size * 1.5F, FontStyle.Bold)
                    Case Global.ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
                        f = New Font(d, FontStyle.Bold)
                    Case Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
                        f = New Font(d, FontStyle.Italic)
                End Select
            End If
            Font = f
            ForeColor = StateCommon.ShortText.Color1
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Private initializing As Boolean

        ''' <summary>Color1 is the BackColor, Image the BackgroundImage laid out by ImageStyle.</summary>
        Public ReadOnly Property StateCommon As PaletteBack

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            StateCommon = New PaletteBack(AddressOf ApplyStyle)
        End Sub

        Private Sub ApplyStyle()
            If Not initializing Then Styles.ApplyBack(Me, StateCommon)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ApplyStyle()
        End Sub
    End Class

    ''' <summary>An inner Panel inside a frame drawn in Border.Color1, Border.Width wide (at least 1)
    ''' on the sides in DrawBorders. A click on the frame is the group's Click.</summary>
    Public Class KryptonGroup
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Private initializing As Boolean

        Public ReadOnly Property Panel As KryptonPanel
        Public ReadOnly Property StateCommon As PaletteState

        Public Sub New()
            Panel = New KryptonPanel() With {.Dock = DockStyle.Fill}
            Controls.Add(Panel)
            StateCommon = New PaletteState(AddressOf ApplyStyle)
            ApplyStyle()
        End Sub

        Private Sub ApplyStyle()
            If initializing Then Return
            Dim border As PaletteBorder = StateCommon.Border
            Dim w As Integer = Math.Max(1, border.Width)
            Dim sides As PaletteDrawBorders = border.DrawBorders
            Padding = New Padding(If(sides.HasFlag(PaletteDrawBorders.Left), w, 0), If(sides.HasFlag(PaletteDrawBorders.Top), w, 0),
                                  If(sides.HasFlag(PaletteDrawBorders.Right), w, 0), If(sides.HasFlag(PaletteDrawBorders.Bottom), w, 0))
            BackColor = If(border.Color1.IsEmpty, SystemColors.ControlDark, border.Color1)
            Styles.ApplyBack(Panel, StateCommon.Back)
            If StateCommon.Back.Color1.IsEmpty Then Panel.BackColor = SystemColors.Control
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ' Sizes the inner panel at once, also while the designer has suspended layout, so that
            ' its anchored children measure their distances against the final size.
            Panel.Bounds = New Rectangle(Padding.Left, Padding.Top, Math.Max(0, Width - Padding.Horizontal), Math.Max(0, Height - Padding.Vertical))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ApplyStyle()
        End Sub
    End Class

    Public Class KryptonForm
        Inherits Form
        Public ReadOnly Property StateCommon As New PaletteFormState()
        Public ReadOnly Property StateInactive As New PaletteFormState()
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle
        Private načteno As Boolean

        Public Sub New()
            ' The form goes where the code puts it: Mono would move a window to its default place
            ' when the window is recreated.
            StartPosition = FormStartPosition.Manual
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' Mono raises Load again when a property set during Load (ShowInTaskbar) recreates the
            ' window; a form loads once.
            If načteno Then Return
            načteno = True
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ControlValues
        Public Sub New()
            Values = New ControlValues(Me)
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    ''' <summary>StateActive: Border.DrawBorders None removes the border; Back.Color1 is the BackColor.</summary>
    Public Class KryptonRichTextBox
        Inherits RichTextBox

        Public ReadOnly Property StateActive As PaletteState

        Public Sub New()
            StateActive = New PaletteState(AddressOf ApplyStyle)
        End Sub

        Private Sub ApplyStyle()
            BorderStyle = If(StateActive.Border.DrawBorders = PaletteDrawBorders.None, BorderStyle.None, BorderStyle.Fixed3D)
            BackColor = StateActive.Back.Color1
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

End Namespace
