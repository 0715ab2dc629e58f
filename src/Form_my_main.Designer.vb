Partial Class Form_my_main
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_my_main))
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton21 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton25 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
    Me.KryptonButton31 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonNumericUpDown1 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
    Me.KryptonButton30 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton29 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonButton32 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton28 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton26 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonButton34 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonDropButton1 = New ComponentFactory.Krypton.Toolkit.KryptonDropButton()
    Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonDropButton2 = New ComponentFactory.Krypton.Toolkit.KryptonDropButton()
    Me.KryptonDropButton3 = New ComponentFactory.Krypton.Toolkit.KryptonDropButton()
    Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.lblPoznámka = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.btnUlož = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.btnNeulož = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
    Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
    Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
    Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.cbSkupina = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
    Me.KryptonListBox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
    Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.cbPoznámka = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
    Me.KryptonListBox2 = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
    Me.rtBox = New rtbPrint.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.SchránkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.VPasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.XCutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.KrokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ZUndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.YRedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PísmoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.BBoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.IItalicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.UUnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OstatníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SkrýtZobrazitPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MaxiMiniEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.tmLoad = New System.Windows.Forms.Timer(Me.components)
    Me.tmFocusToText = New System.Windows.Forms.Timer(Me.components)
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
    Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
    Me.FontDialog1 = New System.Windows.Forms.FontDialog()
    Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
    Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
    Me.cmTisk = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
    Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
    Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
    Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.KryptonContextMenuSeparator1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
    Me.KryptonContextMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.cmVložitČas = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
    Me.KryptonContextMenuHeading2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
    Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
    Me.cmiVložitDatum = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.cmiVložitCas = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.cmiVložitDatumČas = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.KryptonContextMenuSeparator3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
    Me.cmiVložitZáhlaví = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
    Me.cmVložitSymbol = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
    Me.KryptonContextMenuHeading3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
    Me.KryptonContextMenuImageSelect1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuImageSelect()
    Me.KryptonContextMenuHeading4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
    Me.KryptonContextMenuImageSelect2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuImageSelect()
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup6.Panel.SuspendLayout()
    Me.KryptonGroup6.SuspendLayout()
    Me.TableLayoutPanel9.SuspendLayout()
    CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup8.Panel.SuspendLayout()
    Me.KryptonGroup8.SuspendLayout()
    Me.TableLayoutPanel15.SuspendLayout()
    CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup9.Panel.SuspendLayout()
    Me.KryptonGroup9.SuspendLayout()
    Me.TableLayoutPanel17.SuspendLayout()
    Me.TableLayoutPanel19.SuspendLayout()
    CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup7.Panel.SuspendLayout()
    Me.KryptonGroup7.SuspendLayout()
    Me.TableLayoutPanel13.SuspendLayout()
    CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup10.Panel.SuspendLayout()
    Me.KryptonGroup10.SuspendLayout()
    Me.TableLayoutPanel22.SuspendLayout()
    CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup11.Panel.SuspendLayout()
    Me.KryptonGroup11.SuspendLayout()
    Me.TableLayoutPanel24.SuspendLayout()
    Me.TableLayoutPanel34.SuspendLayout()
    Me.TableLayoutPanel20.SuspendLayout()
    CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup5.Panel.SuspendLayout()
    Me.KryptonGroup5.SuspendLayout()
    Me.TableLayoutPanel6.SuspendLayout()
    CType(Me.cbSkupina, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cbPoznámka, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MenuStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.ColumnCount = 6
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup6, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup8, 1, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup9, 2, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup7, 3, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup10, 4, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.KryptonGroup11, 5, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel34, 0, 1)
    Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 2
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(712, 144)
    Me.TableLayoutPanel1.TabIndex = 1
    Me.TableLayoutPanel1.Visible = False
    Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel34, 6)
    '
    'KryptonGroup6
    '
    Me.KryptonGroup6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup6.Location = New System.Drawing.Point(2, 2)
    Me.KryptonGroup6.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup6.Name = "KryptonGroup6"
    '
    'KryptonGroup6.Panel
    '
    Me.KryptonGroup6.Panel.Controls.Add(Me.TableLayoutPanel9)
    Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel6)
    Me.KryptonGroup6.Size = New System.Drawing.Size(167, 106)
    Me.KryptonGroup6.TabIndex = 0
    '
    'TableLayoutPanel9
    '
    Me.TableLayoutPanel9.ColumnCount = 2
    Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
    Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
    Me.TableLayoutPanel9.Controls.Add(Me.KryptonButton14, 0, 0)
    Me.TableLayoutPanel9.Controls.Add(Me.KryptonButton15, 1, 0)
    Me.TableLayoutPanel9.Controls.Add(Me.KryptonButton16, 1, 1)
    Me.TableLayoutPanel9.Controls.Add(Me.KryptonButton13, 1, 2)
    Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
    Me.TableLayoutPanel9.RowCount = 3
    Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel9.Size = New System.Drawing.Size(165, 84)
    Me.TableLayoutPanel9.TabIndex = 0
    Me.TableLayoutPanel9.SetRowSpan(Me.KryptonButton14, 3)
    '
    'KryptonButton14
    '
    Me.KryptonButton14.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton14.Location = New System.Drawing.Point(1, 1)
    Me.KryptonButton14.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton14.Name = "KryptonButton14"
    Me.KryptonButton14.Size = New System.Drawing.Size(56, 82)
    Me.KryptonButton14.TabIndex = 0
    Me.KryptonButton14.Values.Text = "Vložit"
    '
    'KryptonButton15
    '
    Me.KryptonButton15.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton15.Location = New System.Drawing.Point(59, 1)
    Me.KryptonButton15.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton15.Name = "KryptonButton15"
    Me.KryptonButton15.Size = New System.Drawing.Size(105, 26)
    Me.KryptonButton15.TabIndex = 1
    Me.KryptonButton15.Values.Text = "Kopírovat"
    '
    'KryptonButton16
    '
    Me.KryptonButton16.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton16.Location = New System.Drawing.Point(59, 29)
    Me.KryptonButton16.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton16.Name = "KryptonButton16"
    Me.KryptonButton16.Size = New System.Drawing.Size(105, 26)
    Me.KryptonButton16.TabIndex = 2
    Me.KryptonButton16.Values.Text = "Vyjmout"
    '
    'KryptonButton13
    '
    Me.KryptonButton13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton13.Location = New System.Drawing.Point(59, 57)
    Me.KryptonButton13.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton13.Name = "KryptonButton13"
    Me.KryptonButton13.Size = New System.Drawing.Size(105, 26)
    Me.KryptonButton13.TabIndex = 3
    Me.KryptonButton13.Values.Text = "Smazat schránku"
    '
    'KryptonLabel6
    '
    Me.KryptonLabel6.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel6.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel6.Name = "KryptonLabel6"
    Me.KryptonLabel6.Size = New System.Drawing.Size(165, 20)
    Me.KryptonLabel6.TabIndex = 1
    Me.KryptonLabel6.Values.Text = "Schránka"
    '
    'KryptonGroup8
    '
    Me.KryptonGroup8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup8.Location = New System.Drawing.Point(173, 2)
    Me.KryptonGroup8.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup8.Name = "KryptonGroup8"
    '
    'KryptonGroup8.Panel
    '
    Me.KryptonGroup8.Panel.Controls.Add(Me.TableLayoutPanel15)
    Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel9)
    Me.KryptonGroup8.Size = New System.Drawing.Size(67, 106)
    Me.KryptonGroup8.TabIndex = 1
    '
    'TableLayoutPanel15
    '
    Me.TableLayoutPanel15.ColumnCount = 1
    Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel15.Controls.Add(Me.KryptonButton22, 0, 0)
    Me.TableLayoutPanel15.Controls.Add(Me.KryptonButton24, 0, 1)
    Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
    Me.TableLayoutPanel15.RowCount = 2
    Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel15.Size = New System.Drawing.Size(65, 84)
    Me.TableLayoutPanel15.TabIndex = 0
    '
    'KryptonButton22
    '
    Me.KryptonButton22.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton22.Location = New System.Drawing.Point(1, 1)
    Me.KryptonButton22.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton22.Name = "KryptonButton22"
    Me.KryptonButton22.Size = New System.Drawing.Size(63, 40)
    Me.KryptonButton22.TabIndex = 0
    Me.KryptonButton22.Values.Text = "Zpět"
    '
    'KryptonButton24
    '
    Me.KryptonButton24.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton24.Location = New System.Drawing.Point(1, 43)
    Me.KryptonButton24.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton24.Name = "KryptonButton24"
    Me.KryptonButton24.Size = New System.Drawing.Size(63, 40)
    Me.KryptonButton24.TabIndex = 1
    Me.KryptonButton24.Values.Text = "Vpřed"
    '
    'KryptonLabel9
    '
    Me.KryptonLabel9.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel9.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel9.Name = "KryptonLabel9"
    Me.KryptonLabel9.Size = New System.Drawing.Size(65, 20)
    Me.KryptonLabel9.TabIndex = 1
    Me.KryptonLabel9.Values.Text = "Kroky"
    '
    'KryptonGroup9
    '
    Me.KryptonGroup9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup9.Location = New System.Drawing.Point(244, 2)
    Me.KryptonGroup9.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup9.Name = "KryptonGroup9"
    '
    'KryptonGroup9.Panel
    '
    Me.KryptonGroup9.Panel.Controls.Add(Me.TableLayoutPanel17)
    Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel10)
    Me.KryptonGroup9.Size = New System.Drawing.Size(188, 106)
    Me.KryptonGroup9.TabIndex = 2
    '
    'TableLayoutPanel17
    '
    Me.TableLayoutPanel17.ColumnCount = 2
    Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel17.Controls.Add(Me.KryptonButton23, 0, 0)
    Me.TableLayoutPanel17.Controls.Add(Me.KryptonButton21, 1, 0)
    Me.TableLayoutPanel17.Controls.Add(Me.KryptonButton25, 0, 1)
    Me.TableLayoutPanel17.Controls.Add(Me.KryptonColorButton1, 1, 1)
    Me.TableLayoutPanel17.Controls.Add(Me.KryptonButton31, 0, 2)
    Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel19, 1, 2)
    Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
    Me.TableLayoutPanel17.RowCount = 3
    Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel17.Size = New System.Drawing.Size(186, 84)
    Me.TableLayoutPanel17.TabIndex = 0
    '
    'KryptonButton23
    '
    Me.KryptonButton23.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton23.Location = New System.Drawing.Point(1, 1)
    Me.KryptonButton23.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton23.Name = "KryptonButton23"
    Me.KryptonButton23.Size = New System.Drawing.Size(91, 26)
    Me.KryptonButton23.TabIndex = 0
    Me.KryptonButton23.Values.Text = "Tučně"
    '
    'KryptonButton21
    '
    Me.KryptonButton21.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton21.Location = New System.Drawing.Point(94, 1)
    Me.KryptonButton21.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton21.Name = "KryptonButton21"
    Me.KryptonButton21.Size = New System.Drawing.Size(91, 26)
    Me.KryptonButton21.TabIndex = 1
    Me.KryptonButton21.Values.Text = "Písmo"
    '
    'KryptonButton25
    '
    Me.KryptonButton25.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton25.Location = New System.Drawing.Point(1, 29)
    Me.KryptonButton25.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton25.Name = "KryptonButton25"
    Me.KryptonButton25.Size = New System.Drawing.Size(91, 26)
    Me.KryptonButton25.TabIndex = 2
    Me.KryptonButton25.Values.Text = "Kurzíva"
    '
    'KryptonColorButton1
    '
    Me.KryptonColorButton1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonColorButton1.Location = New System.Drawing.Point(94, 29)
    Me.KryptonColorButton1.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonColorButton1.Name = "KryptonColorButton1"
    Me.KryptonColorButton1.SelectedColor = System.Drawing.Color.Black
    Me.KryptonColorButton1.Size = New System.Drawing.Size(91, 26)
    Me.KryptonColorButton1.TabIndex = 3
    Me.KryptonColorButton1.Values.Text = "Barva"
    '
    'KryptonButton31
    '
    Me.KryptonButton31.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton31.Location = New System.Drawing.Point(1, 57)
    Me.KryptonButton31.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton31.Name = "KryptonButton31"
    Me.KryptonButton31.Size = New System.Drawing.Size(91, 26)
    Me.KryptonButton31.TabIndex = 4
    Me.KryptonButton31.Values.Text = "Podtržení"
    '
    'TableLayoutPanel19
    '
    Me.TableLayoutPanel19.ColumnCount = 3
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
    Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
    Me.TableLayoutPanel19.Controls.Add(Me.KryptonNumericUpDown1, 0, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.KryptonButton30, 1, 0)
    Me.TableLayoutPanel19.Controls.Add(Me.KryptonButton29, 2, 0)
    Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel19.Location = New System.Drawing.Point(94, 57)
    Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(1)
    Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
    Me.TableLayoutPanel19.RowCount = 1
    Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel19.Size = New System.Drawing.Size(91, 26)
    Me.TableLayoutPanel19.TabIndex = 5
    '
    'KryptonNumericUpDown1
    '
    Me.KryptonNumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonNumericUpDown1.Location = New System.Drawing.Point(0, 0)
    Me.KryptonNumericUpDown1.Margin = New System.Windows.Forms.Padding(0)
    Me.KryptonNumericUpDown1.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
    Me.KryptonNumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.KryptonNumericUpDown1.Name = "KryptonNumericUpDown1"
    Me.KryptonNumericUpDown1.Size = New System.Drawing.Size(47, 26)
    Me.KryptonNumericUpDown1.TabIndex = 0
    Me.KryptonNumericUpDown1.Value = New Decimal(New Integer() {9, 0, 0, 0})
    Me.ToolTip2.SetToolTip(Me.KryptonNumericUpDown1, "Velikost písma")
    '
    'KryptonButton30
    '
    Me.KryptonButton30.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton30.Location = New System.Drawing.Point(47, 0)
    Me.KryptonButton30.Margin = New System.Windows.Forms.Padding(0)
    Me.KryptonButton30.Name = "KryptonButton30"
    Me.KryptonButton30.Size = New System.Drawing.Size(22, 26)
    Me.KryptonButton30.TabIndex = 1
    Me.ToolTip2.SetToolTip(Me.KryptonButton30, "Zvětšit písmo")
    Me.KryptonButton30.Values.Text = "+"
    '
    'KryptonButton29
    '
    Me.KryptonButton29.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton29.Location = New System.Drawing.Point(69, 0)
    Me.KryptonButton29.Margin = New System.Windows.Forms.Padding(0)
    Me.KryptonButton29.Name = "KryptonButton29"
    Me.KryptonButton29.Size = New System.Drawing.Size(22, 26)
    Me.KryptonButton29.TabIndex = 2
    Me.ToolTip2.SetToolTip(Me.KryptonButton29, "Zmenšit písmo")
    Me.KryptonButton29.Values.Text = "-"
    '
    'KryptonLabel10
    '
    Me.KryptonLabel10.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel10.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel10.Name = "KryptonLabel10"
    Me.KryptonLabel10.Size = New System.Drawing.Size(186, 20)
    Me.KryptonLabel10.TabIndex = 1
    Me.KryptonLabel10.Values.Text = "Písmo"
    '
    'KryptonGroup7
    '
    Me.KryptonGroup7.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup7.Location = New System.Drawing.Point(436, 2)
    Me.KryptonGroup7.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup7.Name = "KryptonGroup7"
    '
    'KryptonGroup7.Panel
    '
    Me.KryptonGroup7.Panel.Controls.Add(Me.TableLayoutPanel13)
    Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel8)
    Me.KryptonGroup7.Size = New System.Drawing.Size(81, 106)
    Me.KryptonGroup7.TabIndex = 3
    '
    'TableLayoutPanel13
    '
    Me.TableLayoutPanel13.ColumnCount = 1
    Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel13.Controls.Add(Me.KryptonButton32, 0, 0)
    Me.TableLayoutPanel13.Controls.Add(Me.KryptonButton28, 0, 1)
    Me.TableLayoutPanel13.Controls.Add(Me.KryptonButton26, 0, 2)
    Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
    Me.TableLayoutPanel13.RowCount = 3
    Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel13.Size = New System.Drawing.Size(79, 84)
    Me.TableLayoutPanel13.TabIndex = 0
    '
    'KryptonButton32
    '
    Me.KryptonButton32.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton32.Location = New System.Drawing.Point(1, 1)
    Me.KryptonButton32.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton32.Name = "KryptonButton32"
    Me.KryptonButton32.Size = New System.Drawing.Size(77, 26)
    Me.KryptonButton32.TabIndex = 0
    Me.KryptonButton32.Values.Text = "Vlevo"
    '
    'KryptonButton28
    '
    Me.KryptonButton28.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton28.Location = New System.Drawing.Point(1, 29)
    Me.KryptonButton28.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton28.Name = "KryptonButton28"
    Me.KryptonButton28.Size = New System.Drawing.Size(77, 26)
    Me.KryptonButton28.TabIndex = 1
    Me.KryptonButton28.Values.Text = "Na střed"
    '
    'KryptonButton26
    '
    Me.KryptonButton26.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton26.Location = New System.Drawing.Point(1, 57)
    Me.KryptonButton26.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton26.Name = "KryptonButton26"
    Me.KryptonButton26.Size = New System.Drawing.Size(77, 26)
    Me.KryptonButton26.TabIndex = 2
    Me.KryptonButton26.Values.Text = "Vpravo"
    '
    'KryptonLabel8
    '
    Me.KryptonLabel8.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel8.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel8.Name = "KryptonLabel8"
    Me.KryptonLabel8.Size = New System.Drawing.Size(79, 20)
    Me.KryptonLabel8.TabIndex = 1
    Me.KryptonLabel8.Values.Text = "Odstavec"
    '
    'KryptonGroup10
    '
    Me.KryptonGroup10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup10.Location = New System.Drawing.Point(521, 2)
    Me.KryptonGroup10.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup10.Name = "KryptonGroup10"
    '
    'KryptonGroup10.Panel
    '
    Me.KryptonGroup10.Panel.Controls.Add(Me.TableLayoutPanel22)
    Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel12)
    Me.KryptonGroup10.Size = New System.Drawing.Size(81, 106)
    Me.KryptonGroup10.TabIndex = 4
    '
    'TableLayoutPanel22
    '
    Me.TableLayoutPanel22.ColumnCount = 1
    Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel22.Controls.Add(Me.KryptonButton34, 0, 0)
    Me.TableLayoutPanel22.Controls.Add(Me.KryptonDropButton1, 0, 1)
    Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
    Me.TableLayoutPanel22.RowCount = 2
    Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel22.Size = New System.Drawing.Size(79, 84)
    Me.TableLayoutPanel22.TabIndex = 0
    '
    'KryptonButton34
    '
    Me.KryptonButton34.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonButton34.Location = New System.Drawing.Point(1, 1)
    Me.KryptonButton34.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonButton34.Name = "KryptonButton34"
    Me.KryptonButton34.Size = New System.Drawing.Size(77, 40)
    Me.KryptonButton34.TabIndex = 0
    Me.KryptonButton34.Values.Text = "Tisk"
    '
    'KryptonDropButton1
    '
    Me.KryptonDropButton1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonDropButton1.KryptonContextMenu = Me.cmTisk
    Me.KryptonDropButton1.Location = New System.Drawing.Point(1, 43)
    Me.KryptonDropButton1.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonDropButton1.Name = "KryptonDropButton1"
    Me.KryptonDropButton1.Size = New System.Drawing.Size(77, 40)
    Me.KryptonDropButton1.TabIndex = 1
    Me.KryptonDropButton1.Values.Text = "Možnosti"
    '
    'KryptonLabel12
    '
    Me.KryptonLabel12.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel12.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel12.Name = "KryptonLabel12"
    Me.KryptonLabel12.Size = New System.Drawing.Size(79, 20)
    Me.KryptonLabel12.TabIndex = 1
    Me.KryptonLabel12.Values.Text = "Tisk"
    '
    'KryptonGroup11
    '
    Me.KryptonGroup11.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup11.Location = New System.Drawing.Point(606, 2)
    Me.KryptonGroup11.Margin = New System.Windows.Forms.Padding(2)
    Me.KryptonGroup11.Name = "KryptonGroup11"
    '
    'KryptonGroup11.Panel
    '
    Me.KryptonGroup11.Panel.Controls.Add(Me.TableLayoutPanel24)
    Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel13)
    Me.KryptonGroup11.Size = New System.Drawing.Size(104, 106)
    Me.KryptonGroup11.TabIndex = 5
    '
    'TableLayoutPanel24
    '
    Me.TableLayoutPanel24.ColumnCount = 1
    Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel24.Controls.Add(Me.KryptonDropButton2, 0, 0)
    Me.TableLayoutPanel24.Controls.Add(Me.KryptonDropButton3, 0, 1)
    Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
    Me.TableLayoutPanel24.RowCount = 2
    Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel24.Size = New System.Drawing.Size(102, 84)
    Me.TableLayoutPanel24.TabIndex = 0
    '
    'KryptonDropButton2
    '
    Me.KryptonDropButton2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonDropButton2.KryptonContextMenu = Me.cmVložitČas
    Me.KryptonDropButton2.Location = New System.Drawing.Point(1, 1)
    Me.KryptonDropButton2.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonDropButton2.Name = "KryptonDropButton2"
    Me.KryptonDropButton2.Size = New System.Drawing.Size(100, 40)
    Me.KryptonDropButton2.TabIndex = 0
    Me.KryptonDropButton2.Values.Text = "Datum a čas"
    '
    'KryptonDropButton3
    '
    Me.KryptonDropButton3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonDropButton3.KryptonContextMenu = Me.cmVložitSymbol
    Me.KryptonDropButton3.Location = New System.Drawing.Point(1, 43)
    Me.KryptonDropButton3.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonDropButton3.Name = "KryptonDropButton3"
    Me.KryptonDropButton3.Size = New System.Drawing.Size(100, 40)
    Me.KryptonDropButton3.TabIndex = 1
    Me.KryptonDropButton3.Values.Text = "Symbol"
    '
    'KryptonLabel13
    '
    Me.KryptonLabel13.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.KryptonLabel13.Location = New System.Drawing.Point(0, 84)
    Me.KryptonLabel13.Name = "KryptonLabel13"
    Me.KryptonLabel13.Size = New System.Drawing.Size(102, 20)
    Me.KryptonLabel13.TabIndex = 1
    Me.KryptonLabel13.Values.Text = "Vložit"
    '
    'TableLayoutPanel34
    '
    Me.TableLayoutPanel34.ColumnCount = 5
    Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
    Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
    Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
    Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    Me.TableLayoutPanel34.Controls.Add(Me.KryptonLabel4, 0, 0)
    Me.TableLayoutPanel34.Controls.Add(Me.lblPoznámka, 1, 0)
    Me.TableLayoutPanel34.Controls.Add(Me.btnUlož, 2, 0)
    Me.TableLayoutPanel34.Controls.Add(Me.btnNeulož, 3, 0)
    Me.TableLayoutPanel34.Controls.Add(Me.KryptonCheckButton1, 4, 0)
    Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel34.Location = New System.Drawing.Point(0, 110)
    Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
    Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
    Me.TableLayoutPanel34.RowCount = 1
    Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel34.Size = New System.Drawing.Size(712, 34)
    Me.TableLayoutPanel34.TabIndex = 6
    '
    'KryptonLabel4
    '
    Me.KryptonLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
    Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel4.Location = New System.Drawing.Point(3, 4)
    Me.KryptonLabel4.Name = "KryptonLabel4"
    Me.KryptonLabel4.Size = New System.Drawing.Size(69, 20)
    Me.KryptonLabel4.TabIndex = 0
    Me.KryptonLabel4.Values.Text = "Poznámka:"
    '
    'lblPoznámka
    '
    Me.lblPoznámka.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblPoznámka.Location = New System.Drawing.Point(78, 4)
    Me.lblPoznámka.Name = "lblPoznámka"
    Me.lblPoznámka.Size = New System.Drawing.Size(341, 20)
    Me.lblPoznámka.TabIndex = 1
    Me.lblPoznámka.Values.Text = "Nová neuložená poznámka"
    '
    'btnUlož
    '
    Me.btnUlož.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnUlož.Enabled = False
    Me.btnUlož.Location = New System.Drawing.Point(423, 1)
    Me.btnUlož.Margin = New System.Windows.Forms.Padding(1)
    Me.btnUlož.Name = "btnUlož"
    Me.btnUlož.Size = New System.Drawing.Size(83, 32)
    Me.btnUlož.TabIndex = 2
    Me.btnUlož.Values.Text = "Uložit"
    '
    'btnNeulož
    '
    Me.btnNeulož.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnNeulož.Enabled = False
    Me.btnNeulož.Location = New System.Drawing.Point(508, 1)
    Me.btnNeulož.Margin = New System.Windows.Forms.Padding(1)
    Me.btnNeulož.Name = "btnNeulož"
    Me.btnNeulož.Size = New System.Drawing.Size(83, 32)
    Me.btnNeulož.TabIndex = 3
    Me.btnNeulož.Values.Text = "Neukládat"
    '
    'KryptonCheckButton1
    '
    Me.KryptonCheckButton1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonCheckButton1.Location = New System.Drawing.Point(593, 1)
    Me.KryptonCheckButton1.Margin = New System.Windows.Forms.Padding(1)
    Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
    Me.KryptonCheckButton1.Size = New System.Drawing.Size(118, 32)
    Me.KryptonCheckButton1.TabIndex = 4
    Me.KryptonCheckButton1.Values.Text = "Maxi/mini editor"
    '
    'TableLayoutPanel20
    '
    Me.TableLayoutPanel20.ColumnCount = 2
    Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 177.0!))
    Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel20.Controls.Add(Me.KryptonGroup5, 0, 0)
    Me.TableLayoutPanel20.Controls.Add(Me.rtBox, 1, 0)
    Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 168)
    Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
    Me.TableLayoutPanel20.RowCount = 1
    Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel20.Size = New System.Drawing.Size(712, 447)
    Me.TableLayoutPanel20.TabIndex = 0
    '
    'KryptonGroup5
    '
    Me.KryptonGroup5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonGroup5.Location = New System.Drawing.Point(3, 3)
    Me.KryptonGroup5.Name = "KryptonGroup5"
    '
    'KryptonGroup5.Panel
    '
    Me.KryptonGroup5.Panel.Controls.Add(Me.TableLayoutPanel6)
    Me.KryptonGroup5.Size = New System.Drawing.Size(171, 441)
    Me.KryptonGroup5.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.KryptonGroup5.StateCommon.Border.Width = 5
    Me.KryptonGroup5.TabIndex = 0
    '
    'TableLayoutPanel6
    '
    Me.TableLayoutPanel6.ColumnCount = 1
    Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel6.Controls.Add(Me.KryptonLabel14, 0, 0)
    Me.TableLayoutPanel6.Controls.Add(Me.cbSkupina, 0, 1)
    Me.TableLayoutPanel6.Controls.Add(Me.KryptonListBox1, 0, 2)
    Me.TableLayoutPanel6.Controls.Add(Me.KryptonLabel11, 0, 3)
    Me.TableLayoutPanel6.Controls.Add(Me.cbPoznámka, 0, 4)
    Me.TableLayoutPanel6.Controls.Add(Me.KryptonListBox2, 0, 5)
    Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
    Me.TableLayoutPanel6.RowCount = 6
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
    Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel6.Size = New System.Drawing.Size(165, 435)
    Me.TableLayoutPanel6.TabIndex = 0
    Me.TableLayoutPanel6.Visible = False
    '
    'KryptonLabel14
    '
    Me.KryptonLabel14.Anchor = System.Windows.Forms.AnchorStyles.Left
    Me.KryptonLabel14.Location = New System.Drawing.Point(3, 1)
    Me.KryptonLabel14.Name = "KryptonLabel14"
    Me.KryptonLabel14.Size = New System.Drawing.Size(120, 20)
    Me.KryptonLabel14.TabIndex = 0
    Me.KryptonLabel14.Values.Text = "Skupina"
    '
    'cbSkupina
    '
    Me.cbSkupina.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cbSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbSkupina.DropDownWidth = 159
    Me.cbSkupina.Location = New System.Drawing.Point(3, 25)
    Me.cbSkupina.Name = "cbSkupina"
    Me.cbSkupina.Size = New System.Drawing.Size(159, 21)
    Me.cbSkupina.TabIndex = 1
    '
    'KryptonListBox1
    '
    Me.KryptonListBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonListBox1.Location = New System.Drawing.Point(3, 53)
    Me.KryptonListBox1.Name = "KryptonListBox1"
    Me.KryptonListBox1.Size = New System.Drawing.Size(159, 161)
    Me.KryptonListBox1.TabIndex = 2
    '
    'KryptonLabel11
    '
    Me.KryptonLabel11.Anchor = System.Windows.Forms.AnchorStyles.Left
    Me.KryptonLabel11.Location = New System.Drawing.Point(3, 218)
    Me.KryptonLabel11.Name = "KryptonLabel11"
    Me.KryptonLabel11.Size = New System.Drawing.Size(120, 20)
    Me.KryptonLabel11.TabIndex = 3
    Me.KryptonLabel11.Values.Text = "Poznámka"
    '
    'cbPoznámka
    '
    Me.cbPoznámka.Dock = System.Windows.Forms.DockStyle.Fill
    Me.cbPoznámka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbPoznámka.DropDownWidth = 159
    Me.cbPoznámka.Location = New System.Drawing.Point(3, 242)
    Me.cbPoznámka.Name = "cbPoznámka"
    Me.cbPoznámka.Size = New System.Drawing.Size(159, 21)
    Me.cbPoznámka.TabIndex = 4
    '
    'KryptonListBox2
    '
    Me.KryptonListBox2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonListBox2.Location = New System.Drawing.Point(3, 270)
    Me.KryptonListBox2.Name = "KryptonListBox2"
    Me.KryptonListBox2.Size = New System.Drawing.Size(159, 161)
    Me.KryptonListBox2.TabIndex = 5
    '
    'rtBox
    '
    Me.rtBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.rtBox.Location = New System.Drawing.Point(180, 3)
    Me.rtBox.Name = "rtBox"
    Me.rtBox.Size = New System.Drawing.Size(529, 441)
    Me.rtBox.TabIndex = 1
    Me.rtBox.Text = ""
    '
    'CCopyToolStripMenuItem
    '
    'Mono registers a menu shortcut only when the item is added with its keys set,
    'so the items are set up before their parents add them.
    '
    Me.CCopyToolStripMenuItem.Name = "CCopyToolStripMenuItem"
    Me.CCopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
    Me.CCopyToolStripMenuItem.Text = "Kopírovat"
    '
    'VPasteToolStripMenuItem
    '
    Me.VPasteToolStripMenuItem.Name = "VPasteToolStripMenuItem"
    Me.VPasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
    Me.VPasteToolStripMenuItem.Text = "Vložit"
    '
    'XCutToolStripMenuItem
    '
    Me.XCutToolStripMenuItem.Name = "XCutToolStripMenuItem"
    Me.XCutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
    Me.XCutToolStripMenuItem.Text = "Vyjmout"
    '
    'ZUndoToolStripMenuItem
    '
    Me.ZUndoToolStripMenuItem.Name = "ZUndoToolStripMenuItem"
    Me.ZUndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
    Me.ZUndoToolStripMenuItem.Text = "Krok zpět"
    '
    'YRedoToolStripMenuItem
    '
    Me.YRedoToolStripMenuItem.Name = "YRedoToolStripMenuItem"
    Me.YRedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
    Me.YRedoToolStripMenuItem.Text = "Krok vpřed"
    '
    'BBoldToolStripMenuItem
    '
    Me.BBoldToolStripMenuItem.Name = "BBoldToolStripMenuItem"
    Me.BBoldToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
    Me.BBoldToolStripMenuItem.Text = "Tučně"
    '
    'IItalicToolStripMenuItem
    '
    Me.IItalicToolStripMenuItem.Name = "IItalicToolStripMenuItem"
    Me.IItalicToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
    Me.IItalicToolStripMenuItem.Text = "Kurzíva"
    '
    'UUnderlineToolStripMenuItem
    '
    Me.UUnderlineToolStripMenuItem.Name = "UUnderlineToolStripMenuItem"
    Me.UUnderlineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
    Me.UUnderlineToolStripMenuItem.Text = "Podtržení"
    '
    'PPrintToolStripMenuItem
    '
    Me.PPrintToolStripMenuItem.Name = "PPrintToolStripMenuItem"
    Me.PPrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
    Me.PPrintToolStripMenuItem.Text = "Tisk poznámky"
    '
    'SSaveToolStripMenuItem
    '
    Me.SSaveToolStripMenuItem.Name = "SSaveToolStripMenuItem"
    Me.SSaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
    Me.SSaveToolStripMenuItem.Text = "Uložit poznámku"
    '
    'NNewToolStripMenuItem
    '
    Me.NNewToolStripMenuItem.Name = "NNewToolStripMenuItem"
    Me.NNewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
    Me.NNewToolStripMenuItem.Text = "Nová poznámka"
    '
    'AAllToolStripMenuItem
    '
    Me.AAllToolStripMenuItem.Name = "AAllToolStripMenuItem"
    Me.AAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
    Me.AAllToolStripMenuItem.Text = "Vybrat vše"
    '
    'SkrýtZobrazitPanelToolStripMenuItem
    '
    Me.SkrýtZobrazitPanelToolStripMenuItem.Name = "SkrýtZobrazitPanelToolStripMenuItem"
    Me.SkrýtZobrazitPanelToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
    Me.SkrýtZobrazitPanelToolStripMenuItem.Text = "Skrýt/Zobrazit panel poznámek"
    '
    'MaxiMiniEditorToolStripMenuItem
    '
    Me.MaxiMiniEditorToolStripMenuItem.Name = "MaxiMiniEditorToolStripMenuItem"
    Me.MaxiMiniEditorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
    Me.MaxiMiniEditorToolStripMenuItem.Text = "Zapnout/Vypnout velký editor"
    '
    'SchránkaToolStripMenuItem
    '
    Me.SchránkaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CCopyToolStripMenuItem, Me.VPasteToolStripMenuItem, Me.XCutToolStripMenuItem})
    Me.SchránkaToolStripMenuItem.Name = "SchránkaToolStripMenuItem"
    Me.SchránkaToolStripMenuItem.Text = "Schránka"
    '
    'KrokToolStripMenuItem
    '
    Me.KrokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZUndoToolStripMenuItem, Me.YRedoToolStripMenuItem})
    Me.KrokToolStripMenuItem.Name = "KrokToolStripMenuItem"
    Me.KrokToolStripMenuItem.Text = "Krok"
    '
    'PísmoToolStripMenuItem
    '
    Me.PísmoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BBoldToolStripMenuItem, Me.IItalicToolStripMenuItem, Me.UUnderlineToolStripMenuItem})
    Me.PísmoToolStripMenuItem.Name = "PísmoToolStripMenuItem"
    Me.PísmoToolStripMenuItem.Text = "Písmo"
    '
    'OstatníToolStripMenuItem
    '
    Me.OstatníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PPrintToolStripMenuItem, Me.SSaveToolStripMenuItem, Me.NNewToolStripMenuItem, Me.AAllToolStripMenuItem, Me.SkrýtZobrazitPanelToolStripMenuItem, Me.MaxiMiniEditorToolStripMenuItem})
    Me.OstatníToolStripMenuItem.Name = "OstatníToolStripMenuItem"
    Me.OstatníToolStripMenuItem.Text = "Ostatní"
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchránkaToolStripMenuItem, Me.KrokToolStripMenuItem, Me.PísmoToolStripMenuItem, Me.OstatníToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(712, 24)
    Me.MenuStrip1.TabIndex = 2
    Me.MenuStrip1.Text = "MenuStrip1"
    Me.MenuStrip1.Visible = False
    '
    'tmLoad
    '
    Me.tmLoad.Enabled = True
    Me.tmLoad.Interval = 100
    '
    'tmFocusToText
    '
    Me.tmFocusToText.Interval = 100
    '
    'ImageList1
    '
    Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
    Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
    Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList1.Images.Add(CType(resources.GetObject("ImageList1.Image0"), System.Drawing.Image))
    Me.ImageList1.Images.Add(CType(resources.GetObject("ImageList1.Image1"), System.Drawing.Image))
    Me.ImageList1.Images.Add(CType(resources.GetObject("ImageList1.Image2"), System.Drawing.Image))
    Me.ImageList1.Images.Add(CType(resources.GetObject("ImageList1.Image3"), System.Drawing.Image))
    '
    'ImageList2
    '
    Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
    Me.ImageList2.ImageSize = New System.Drawing.Size(16, 16)
    Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList2.Images.Add(CType(resources.GetObject("ImageList2.Image0"), System.Drawing.Image))
    Me.ImageList2.Images.Add(CType(resources.GetObject("ImageList2.Image1"), System.Drawing.Image))
    Me.ImageList2.Images.Add(CType(resources.GetObject("ImageList2.Image2"), System.Drawing.Image))
    Me.ImageList2.Images.Add(CType(resources.GetObject("ImageList2.Image3"), System.Drawing.Image))
    '
    'cmTisk
    '
    Me.cmTisk.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading1, Me.KryptonContextMenuItems1})
    Me.KryptonContextMenuHeading1.ExtraText = ""
    Me.KryptonContextMenuHeading1.Text = "Tisk"
    Me.KryptonContextMenuItems1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem1, Me.KryptonContextMenuSeparator1, Me.KryptonContextMenuItem2})
    Me.KryptonContextMenuItem1.Text = "Vzhled stránky"
    Me.KryptonContextMenuItem2.Text = "Náhled tisku"
    '
    'cmVložitČas
    '
    Me.cmVložitČas.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading2, Me.KryptonContextMenuItems2})
    Me.KryptonContextMenuHeading2.ExtraText = ""
    Me.KryptonContextMenuHeading2.Text = "Datum a čas"
    Me.KryptonContextMenuItems2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmiVložitDatum, Me.cmiVložitCas, Me.cmiVložitDatumČas, Me.KryptonContextMenuSeparator3, Me.cmiVložitZáhlaví})
    Me.cmiVložitDatum.Text = "Datum"
    Me.cmiVložitCas.Text = "Čas"
    Me.cmiVložitDatumČas.Text = "Datum a čas"
    Me.cmiVložitZáhlaví.Text = "Záhlaví s datem"
    '
    'cmVložitSymbol
    '
    Me.cmVložitSymbol.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading3, Me.KryptonContextMenuImageSelect1, Me.KryptonContextMenuHeading4, Me.KryptonContextMenuImageSelect2})
    Me.KryptonContextMenuHeading3.ExtraText = ""
    Me.KryptonContextMenuHeading3.Text = "Symboly"
    Me.KryptonContextMenuImageSelect1.ImageIndexEnd = 3
    Me.KryptonContextMenuImageSelect1.ImageIndexStart = 0
    Me.KryptonContextMenuImageSelect1.ImageList = Me.ImageList1
    Me.KryptonContextMenuHeading4.ExtraText = ""
    Me.KryptonContextMenuHeading4.Text = "Další symboly"
    Me.KryptonContextMenuImageSelect2.ImageIndexEnd = 3
    Me.KryptonContextMenuImageSelect2.ImageIndexStart = 0
    Me.KryptonContextMenuImageSelect2.ImageList = Me.ImageList2
    '
    'PageSetupDialog1
    '
    Me.PageSetupDialog1.Document = Me.PrintDocument1
    '
    'PrintDialog1
    '
    Me.PrintDialog1.Document = Me.PrintDocument1
    Me.PrintDialog1.UseEXDialog = True
    '
    'PrintPreviewDialog1
    '
    Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
    Me.PrintPreviewDialog1.Document = Me.PrintDocument1
    Me.PrintPreviewDialog1.Enabled = True
    Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
    Me.PrintPreviewDialog1.Visible = False
    '
    'Form_my_main
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.TableLayoutPanel20)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.Controls.Add(Me.MenuStrip1)
    Me.Name = "Form_my_main"
    Me.Size = New System.Drawing.Size(712, 615)
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.KryptonGroup6.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup6.ResumeLayout(False)
    Me.TableLayoutPanel9.ResumeLayout(False)
    Me.KryptonGroup8.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup8.ResumeLayout(False)
    Me.TableLayoutPanel15.ResumeLayout(False)
    Me.KryptonGroup9.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup9.ResumeLayout(False)
    Me.TableLayoutPanel17.ResumeLayout(False)
    Me.TableLayoutPanel19.ResumeLayout(False)
    Me.KryptonGroup7.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup7.ResumeLayout(False)
    Me.TableLayoutPanel13.ResumeLayout(False)
    Me.KryptonGroup10.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup10.ResumeLayout(False)
    Me.TableLayoutPanel22.ResumeLayout(False)
    Me.KryptonGroup11.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup11.ResumeLayout(False)
    Me.TableLayoutPanel24.ResumeLayout(False)
    Me.TableLayoutPanel34.ResumeLayout(False)
    Me.TableLayoutPanel20.ResumeLayout(False)
    Me.KryptonGroup5.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup5.ResumeLayout(False)
    Me.TableLayoutPanel6.ResumeLayout(False)
    CType(Me.cbSkupina, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbPoznámka, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBoxPrintCtrl2 As rtbPrint.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents RichTextBoxPrintCtrl3 As rtbPrint.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents tmLoad As System.Windows.Forms.Timer
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents rtBox As rtbPrint.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents cbSkupina As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents cbPoznámka As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonGroup6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonButton13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton14 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup8 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonButton22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton24 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel11 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonGroup4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonPanel8 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonComboBox1 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonComboBox2 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonPanel9 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton19 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel10 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup9 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
End Class
