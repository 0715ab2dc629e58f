<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonContextMenu1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuCheckBox()
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.GroupForm = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblNázev = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNázevGold = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.KryptonCheckButton6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.downloadActdate = New System.ComponentModel.BackgroundWorker()
        Me.timOpacitingON = New System.Windows.Forms.Timer(Me.components)
        Me.timOpacityOFF = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.bgwWriteJumpList = New System.ComponentModel.BackgroundWorker()
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        CType(Me.GroupForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupForm.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonCheckButton5
        '
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(14, 87)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton5.TabIndex = 16
        Me.KryptonCheckButton5.Values.Text = "Editor poznámek"
        '
        'KryptonPalette1
        '
        Me.KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCommon.Back.Color1 = System.Drawing.Color.Black
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Gray
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Gray
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.KryptonPalette1.ContextMenu.StateCommon.ControlInner.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ContextMenu.StateCommon.ControlInner.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPalette1.ContextMenu.StateCommon.Heading.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ContextMenu.StateCommon.ItemHighlight.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPalette1.ContextMenu.StateCommon.ItemHighlight.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.KryptonPalette1.ContextMenu.StateCommon.ItemHighlight.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.InputControlStyles.InputControlStandalone.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.InputControlStyles.InputControlStandalone.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.InputControlStyles.InputControlStandalone.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.InputControlStyles.InputControlStandalone.StateCommon.Border.Rounding = 4
        Me.KryptonPalette1.ToolMenuStatus.Menu.MenuItemBorder = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KryptonPalette1.ToolMenuStatus.Menu.MenuItemSelected = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPalette1.ToolMenuStatus.Separator.SeparatorDark = System.Drawing.Color.Black
        Me.KryptonPalette1.ToolMenuStatus.Separator.SeparatorLight = System.Drawing.Color.White
        Me.KryptonPalette1.ToolMenuStatus.UseRoundedEdges = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        '
        'KryptonCheckButton4
        '
        Me.KryptonCheckButton4.KryptonContextMenu = Me.KryptonContextMenu1
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(14, 347)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton4.TabIndex = 9
        Me.KryptonCheckButton4.Values.Text = "O programu"
        '
        'KryptonContextMenu1
        '
        Me.KryptonContextMenu1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading1, Me.KryptonContextMenuItems2})
        Me.KryptonContextMenuHeading1.ExtraText = ""
        Me.KryptonContextMenuItems2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem1, Me.KryptonContextMenuItem2, Me.KryptonContextMenuItem3})
        Me.KryptonContextMenuItem1.Text = "Menu Item"
        Me.KryptonContextMenuItem2.Text = "Menu Item"
        Me.KryptonContextMenuItem3.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuCheckBox1})
        Me.KryptonContextMenuItem3.Text = "Menu Item"
        Me.KryptonContextMenuCheckBox1.ExtraText = ""
        '
        'KryptonCheckButton2
        '
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(14, 295)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton2.TabIndex = 8
        Me.KryptonCheckButton2.Values.Text = "Nastavení"
        '
        'KryptonCheckButton3
        '
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(14, 243)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton3.TabIndex = 7
        Me.KryptonCheckButton3.Values.Text = "Aktivace programu"
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Checked = True
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(14, 35)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton1.TabIndex = 1
        Me.KryptonCheckButton1.Values.Text = "Home"
        '
        'GroupForm
        '
        Me.GroupForm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupForm.Location = New System.Drawing.Point(161, 4)
        Me.GroupForm.Name = "GroupForm"
        Me.GroupForm.Panel.AutoScroll = True
        Me.GroupForm.Size = New System.Drawing.Size(718, 621)
        Me.GroupForm.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.GroupForm.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupForm.StateCommon.Border.Color2 = System.Drawing.Color.Black
        Me.GroupForm.StateCommon.Border.ColorStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.GroupForm.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GroupForm.StateCommon.Border.Rounding = 20
        Me.GroupForm.StateCommon.Border.Width = 3
        Me.GroupForm.TabIndex = 0
        '
        'lblNázev
        '
        Me.lblNázev.Location = New System.Drawing.Point(256, 5)
        Me.lblNázev.Name = "lblNázev"
        Me.lblNázev.Size = New System.Drawing.Size(323, 57)
        Me.lblNázev.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNázev.StateCommon.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblNázev.StateCommon.ShortText.ColorStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.lblNázev.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNázev.StateCommon.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.lblNázev.TabIndex = 2
        Me.lblNázev.Values.Text = "MyMemory 3.0"
        '
        'lblNázevGold
        '
        Me.lblNázevGold.Location = New System.Drawing.Point(155, 9)
        Me.lblNázevGold.Name = "lblNázevGold"
        Me.lblNázevGold.Size = New System.Drawing.Size(110, 49)
        Me.lblNázevGold.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNázevGold.StateCommon.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblNázevGold.StateCommon.ShortText.ColorStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.lblNázevGold.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNázevGold.StateCommon.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.lblNázevGold.TabIndex = 1
        Me.lblNázevGold.Values.Text = "Gold!"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Location = New System.Drawing.Point(40, 2)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(62, 62)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Image = CType(resources.GetObject("KryptonPanel2.StateCommon.Image"), System.Drawing.Image)
        Me.KryptonPanel2.StateCommon.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonPanel2.TabIndex = 0
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton1)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton3)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton2)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton4)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton5)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton6)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton7)
        Me.KryptonCheckSet1.CheckedButton = Me.KryptonCheckButton1
        '
        'KryptonCheckButton6
        '
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(14, 139)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton6.TabIndex = 17
        Me.KryptonCheckButton6.Values.Text = "Manažer poznámek"
        '
        'KryptonCheckButton7
        '
        Me.KryptonCheckButton7.Location = New System.Drawing.Point(14, 191)
        Me.KryptonCheckButton7.Name = "KryptonCheckButton7"
        Me.KryptonCheckButton7.Palette = Me.KryptonPalette1
        Me.KryptonCheckButton7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparklePurple
        Me.KryptonCheckButton7.Size = New System.Drawing.Size(137, 36)
        Me.KryptonCheckButton7.TabIndex = 18
        Me.KryptonCheckButton7.Values.Text = "Zálohování"
        '
        'downloadActdate
        '
        '
        'timOpacitingON
        '
        Me.timOpacitingON.Enabled = True
        Me.timOpacitingON.Interval = 1
        '
        'timOpacityOFF
        '
        Me.timOpacityOFF.Interval = 1
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Gold! MyMemory 3"
        '
        'bgwWriteJumpList
        '
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblNázevGold)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblNázev)
        Me.KryptonGroup1.Size = New System.Drawing.Size(884, 74)
        Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.ColorStyle = CType(42, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup1.StateCommon.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.KryptonGroup1.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.KryptonGroup1.StateCommon.Back.ImageStyle = CType(6, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.KryptonGroup1.StateCommon.Border.Rounding = 20
        Me.KryptonGroup1.TabIndex = 5
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.KryptonGroup2)
        Me.KryptonPanel3.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(884, 702)
        Me.KryptonPanel3.StateCommon.Color1 = System.Drawing.Color.Black
        Me.KryptonPanel3.TabIndex = 6
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup2.Location = New System.Drawing.Point(0, 74)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.GroupForm)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton2)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton5)
        Me.KryptonGroup2.Size = New System.Drawing.Size(884, 628)
        Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.TabIndex = 21
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(150, 150)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 702)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.GroupBackStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.GroupBorderStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 740)
        Me.Name = "Form1"
        Me.Opacity = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.StateCommon.Border.Rounding = 7
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.Black
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.OverlayHeaders = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.Black
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.Black
        Me.Text = "Gold! MyMemory 3.0"
        CType(Me.GroupForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupForm.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupForm As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblNázev As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNázevGold As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents KryptonCheckButton3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents downloadActdate As System.ComponentModel.BackgroundWorker
    Friend WithEvents KryptonPalette1 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents timOpacitingON As System.Windows.Forms.Timer
    Friend WithEvents timOpacityOFF As System.Windows.Forms.Timer
    Friend WithEvents KryptonCheckButton2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents KryptonCheckButton4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents bgwWriteJumpList As System.ComponentModel.BackgroundWorker
    Friend WithEvents KryptonCheckButton5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonContextMenu1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuCheckBox1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuCheckBox
    Friend WithEvents KryptonContextMenuItems1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItems3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItems4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonCheckButton6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

End Class
