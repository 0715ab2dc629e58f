<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_my_manager
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
    Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.tbRenPoz = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
    Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.tbRenSkup = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
    Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.KryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
    Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.cbSkupinaDel = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
    Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.txNováSkupina = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
    Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.cbSkupina = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
    Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
    Me.KryptonRichTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
    Me.listPoznámky = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
    Me.listSložky = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
    Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonPanel2.SuspendLayout()
    CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup4.Panel.SuspendLayout()
    Me.KryptonGroup4.SuspendLayout()
    CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup5.Panel.SuspendLayout()
    Me.KryptonGroup5.SuspendLayout()
    CType(Me.cbSkupinaDel, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup1.Panel.SuspendLayout()
    Me.KryptonGroup1.SuspendLayout()
    CType(Me.cbSkupina, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup3.Panel.SuspendLayout()
    Me.KryptonGroup3.SuspendLayout()
    CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonGroup2.Panel.SuspendLayout()
    Me.KryptonGroup2.SuspendLayout()
    Me.SuspendLayout()
    '
    'KryptonPanel2
    '
    Me.KryptonPanel2.Controls.Add(Me.KryptonGroup4)
    Me.KryptonPanel2.Controls.Add(Me.KryptonGroup5)
    Me.KryptonPanel2.Controls.Add(Me.KryptonGroup1)
    Me.KryptonPanel2.Controls.Add(Me.KryptonLabel3)
    Me.KryptonPanel2.Controls.Add(Me.KryptonGroup3)
    Me.KryptonPanel2.Controls.Add(Me.KryptonLabel16)
    Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
    Me.KryptonPanel2.Name = "KryptonPanel2"
    Me.KryptonPanel2.Size = New System.Drawing.Size(700, 655)
    Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.White
    Me.KryptonPanel2.TabIndex = 3
    '
    'KryptonGroup4
    '
    Me.KryptonGroup4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonGroup4.Location = New System.Drawing.Point(14, 533)
    Me.KryptonGroup4.Name = "KryptonGroup4"
    '
    'KryptonGroup4.Panel
    '
    Me.KryptonGroup4.Panel.Controls.Add(Me.tbRenPoz)
    Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel14)
    Me.KryptonGroup4.Panel.Controls.Add(Me.tbRenSkup)
    Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton6)
    Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel6)
    Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton7)
    Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel15)
    Me.KryptonGroup4.Size = New System.Drawing.Size(674, 108)
    Me.KryptonGroup4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.KryptonGroup4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
    Me.KryptonGroup4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.KryptonGroup4.StateCommon.Border.Rounding = 20
    Me.KryptonGroup4.TabIndex = 10
    '
    'tbRenPoz
    '
    Me.tbRenPoz.Location = New System.Drawing.Point(168, 36)
    Me.tbRenPoz.Name = "tbRenPoz"
    Me.tbRenPoz.Size = New System.Drawing.Size(166, 22)
    Me.tbRenPoz.TabIndex = 11
    '
    'KryptonLabel14
    '
    Me.KryptonLabel14.Location = New System.Drawing.Point(3, 38)
    Me.KryptonLabel14.Name = "KryptonLabel14"
    Me.KryptonLabel14.Size = New System.Drawing.Size(159, 20)
    Me.KryptonLabel14.TabIndex = 10
    Me.KryptonLabel14.Values.Text = "Nový název pro poznámku:"
    '
    'tbRenSkup
    '
    Me.tbRenSkup.Location = New System.Drawing.Point(168, 66)
    Me.tbRenSkup.Name = "tbRenSkup"
    Me.tbRenSkup.Size = New System.Drawing.Size(166, 22)
    Me.tbRenSkup.TabIndex = 9
    '
    'KryptonButton6
    '
    Me.KryptonButton6.Enabled = False
    Me.KryptonButton6.Location = New System.Drawing.Point(340, 64)
    Me.KryptonButton6.Name = "KryptonButton6"
    Me.KryptonButton6.Size = New System.Drawing.Size(145, 25)
    Me.KryptonButton6.TabIndex = 8
    Me.KryptonButton6.Values.Text = "Přejmenovat skupinu"
    '
    'KryptonLabel6
    '
    Me.KryptonLabel6.Location = New System.Drawing.Point(3, 63)
    Me.KryptonLabel6.Name = "KryptonLabel6"
    Me.KryptonLabel6.Size = New System.Drawing.Size(144, 20)
    Me.KryptonLabel6.TabIndex = 7
    Me.KryptonLabel6.Values.Text = "Nový název pro skupinu:"
    '
    'KryptonButton7
    '
    Me.KryptonButton7.Enabled = False
    Me.KryptonButton7.Location = New System.Drawing.Point(340, 33)
    Me.KryptonButton7.Name = "KryptonButton7"
    Me.KryptonButton7.Size = New System.Drawing.Size(145, 25)
    Me.KryptonButton7.TabIndex = 6
    Me.KryptonButton7.Values.Text = "Přejmenovat poznámku"
    '
    'KryptonLabel15
    '
    Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel15.Location = New System.Drawing.Point(3, 2)
    Me.KryptonLabel15.Name = "KryptonLabel15"
    Me.KryptonLabel15.Size = New System.Drawing.Size(350, 29)
    Me.KryptonLabel15.TabIndex = 0
    Me.KryptonLabel15.Values.Text = "Přejmenování poznámky nebo skupiny"
    '
    'KryptonGroup5
    '
    Me.KryptonGroup5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonGroup5.Location = New System.Drawing.Point(14, 423)
    Me.KryptonGroup5.Name = "KryptonGroup5"
    '
    'KryptonGroup5.Panel
    '
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonTextBox1)
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonButton4)
    Me.KryptonGroup5.Panel.Controls.Add(Me.cbSkupinaDel)
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonButton5)
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel10)
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel12)
    Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
    Me.KryptonGroup5.Size = New System.Drawing.Size(674, 104)
    Me.KryptonGroup5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.KryptonGroup5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
    Me.KryptonGroup5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.KryptonGroup5.StateCommon.Border.Rounding = 20
    Me.KryptonGroup5.TabIndex = 8
    '
    'KryptonTextBox1
    '
    Me.KryptonTextBox1.Location = New System.Drawing.Point(123, 35)
    Me.KryptonTextBox1.Name = "KryptonTextBox1"
    Me.KryptonTextBox1.ReadOnly = True
    Me.KryptonTextBox1.Size = New System.Drawing.Size(166, 22)
    Me.KryptonTextBox1.TabIndex = 9
    '
    'KryptonButton4
    '
    Me.KryptonButton4.Enabled = False
    Me.KryptonButton4.Location = New System.Drawing.Point(295, 61)
    Me.KryptonButton4.Name = "KryptonButton4"
    Me.KryptonButton4.Size = New System.Drawing.Size(232, 25)
    Me.KryptonButton4.TabIndex = 6
    Me.KryptonButton4.Values.Text = "Smazat včetně obsažených poznámek"
    '
    'cbSkupinaDel
    '
    Me.cbSkupinaDel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbSkupinaDel.DropDownWidth = 119
    Me.cbSkupinaDel.Location = New System.Drawing.Point(123, 63)
    Me.cbSkupinaDel.Name = "cbSkupinaDel"
    Me.cbSkupinaDel.Size = New System.Drawing.Size(166, 23)
    Me.cbSkupinaDel.TabIndex = 5
    '
    'KryptonButton5
    '
    Me.KryptonButton5.Enabled = False
    Me.KryptonButton5.Location = New System.Drawing.Point(295, 32)
    Me.KryptonButton5.Name = "KryptonButton5"
    Me.KryptonButton5.Size = New System.Drawing.Size(145, 25)
    Me.KryptonButton5.TabIndex = 8
    Me.KryptonButton5.Values.Text = "Smazat poznámku"
    '
    'KryptonLabel10
    '
    Me.KryptonLabel10.Location = New System.Drawing.Point(3, 66)
    Me.KryptonLabel10.Name = "KryptonLabel10"
    Me.KryptonLabel10.Size = New System.Drawing.Size(116, 20)
    Me.KryptonLabel10.TabIndex = 4
    Me.KryptonLabel10.Values.Text = "Skupina poznámek:"
    '
    'KryptonLabel12
    '
    Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel12.Location = New System.Drawing.Point(3, 2)
    Me.KryptonLabel12.Name = "KryptonLabel12"
    Me.KryptonLabel12.Size = New System.Drawing.Size(303, 29)
    Me.KryptonLabel12.TabIndex = 0
    Me.KryptonLabel12.Values.Text = "Smazání poznámky nebo skupiny"
    '
    'KryptonLabel13
    '
    Me.KryptonLabel13.Location = New System.Drawing.Point(3, 37)
    Me.KryptonLabel13.Name = "KryptonLabel13"
    Me.KryptonLabel13.Size = New System.Drawing.Size(69, 20)
    Me.KryptonLabel13.TabIndex = 7
    Me.KryptonLabel13.Values.Text = "Poznámka:"
    '
    'KryptonGroup1
    '
    Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonGroup1.Location = New System.Drawing.Point(14, 312)
    Me.KryptonGroup1.Name = "KryptonGroup1"
    '
    'KryptonGroup1.Panel
    '
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton1)
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton3)
    Me.KryptonGroup1.Panel.Controls.Add(Me.txNováSkupina)
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton2)
    Me.KryptonGroup1.Panel.Controls.Add(Me.cbSkupina)
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel5)
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel7)
    Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel8)
    Me.KryptonGroup1.Size = New System.Drawing.Size(674, 105)
    Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.KryptonGroup1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
    Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.KryptonGroup1.StateCommon.Border.Rounding = 20
    Me.KryptonGroup1.TabIndex = 6
    '
    'KryptonButton1
    '
    Me.KryptonButton1.Enabled = False
    Me.KryptonButton1.Location = New System.Drawing.Point(316, 33)
    Me.KryptonButton1.Name = "KryptonButton1"
    Me.KryptonButton1.Size = New System.Drawing.Size(90, 25)
    Me.KryptonButton1.TabIndex = 6
    Me.KryptonButton1.Values.Text = "Přesunout"
    '
    'KryptonButton3
    '
    Me.KryptonButton3.Location = New System.Drawing.Point(412, 61)
    Me.KryptonButton3.Name = "KryptonButton3"
    Me.KryptonButton3.Size = New System.Drawing.Size(148, 25)
    Me.KryptonButton3.TabIndex = 7
    Me.KryptonButton3.Values.Text = "Pouze vytvořit skupinu"
    '
    'txNováSkupina
    '
    Me.txNováSkupina.Location = New System.Drawing.Point(144, 64)
    Me.txNováSkupina.Name = "txNováSkupina"
    Me.txNováSkupina.Size = New System.Drawing.Size(166, 22)
    Me.txNováSkupina.TabIndex = 8
    '
    'KryptonButton2
    '
    Me.KryptonButton2.Enabled = False
    Me.KryptonButton2.Location = New System.Drawing.Point(316, 61)
    Me.KryptonButton2.Name = "KryptonButton2"
    Me.KryptonButton2.Size = New System.Drawing.Size(90, 25)
    Me.KryptonButton2.TabIndex = 6
    Me.KryptonButton2.Values.Text = "Přesunout"
    '
    'cbSkupina
    '
    Me.cbSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbSkupina.DropDownWidth = 119
    Me.cbSkupina.Location = New System.Drawing.Point(144, 35)
    Me.cbSkupina.Name = "cbSkupina"
    Me.cbSkupina.Size = New System.Drawing.Size(166, 23)
    Me.cbSkupina.TabIndex = 5
    '
    'KryptonLabel5
    '
    Me.KryptonLabel5.Location = New System.Drawing.Point(3, 66)
    Me.KryptonLabel5.Name = "KryptonLabel5"
    Me.KryptonLabel5.Size = New System.Drawing.Size(103, 20)
    Me.KryptonLabel5.TabIndex = 4
    Me.KryptonLabel5.Values.Text = "do nové skupiny:"
    '
    'KryptonLabel7
    '
    Me.KryptonLabel7.Location = New System.Drawing.Point(3, 37)
    Me.KryptonLabel7.Name = "KryptonLabel7"
    Me.KryptonLabel7.Size = New System.Drawing.Size(137, 20)
    Me.KryptonLabel7.TabIndex = 4
    Me.KryptonLabel7.Values.Text = "do již existující skupiny:"
    '
    'KryptonLabel8
    '
    Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel8.Location = New System.Drawing.Point(3, 2)
    Me.KryptonLabel8.Name = "KryptonLabel8"
    Me.KryptonLabel8.Size = New System.Drawing.Size(191, 29)
    Me.KryptonLabel8.TabIndex = 0
    Me.KryptonLabel8.Values.Text = "Přesunutí poznámky"
    '
    'KryptonLabel3
    '
    Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel3.Location = New System.Drawing.Point(14, 10)
    Me.KryptonLabel3.Name = "KryptonLabel3"
    Me.KryptonLabel3.Size = New System.Drawing.Size(183, 29)
    Me.KryptonLabel3.TabIndex = 5
    Me.KryptonLabel3.Values.Text = "Manažer poznámek"
    '
    'KryptonGroup3
    '
    Me.KryptonGroup3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonGroup3.Location = New System.Drawing.Point(14, 45)
    Me.KryptonGroup3.Name = "KryptonGroup3"
    '
    'KryptonGroup3.Panel
    '
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonButton8)
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel4)
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel2)
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel1)
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonGroup2)
    Me.KryptonGroup3.Panel.Controls.Add(Me.listPoznámky)
    Me.KryptonGroup3.Panel.Controls.Add(Me.listSložky)
    Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel11)
    Me.KryptonGroup3.Size = New System.Drawing.Size(674, 238)
    Me.KryptonGroup3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.KryptonGroup3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
    Me.KryptonGroup3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.KryptonGroup3.StateCommon.Border.Rounding = 20
    Me.KryptonGroup3.TabIndex = 3
    '
    'KryptonButton8
    '
    Me.KryptonButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonButton8.Location = New System.Drawing.Point(521, 6)
    Me.KryptonButton8.Name = "KryptonButton8"
    Me.KryptonButton8.Size = New System.Drawing.Size(133, 25)
    Me.KryptonButton8.TabIndex = 9
    Me.KryptonButton8.Values.Text = "Přidat do JumpListu"
    '
    'KryptonLabel4
    '
    Me.KryptonLabel4.Location = New System.Drawing.Point(361, 33)
    Me.KryptonLabel4.Name = "KryptonLabel4"
    Me.KryptonLabel4.Size = New System.Drawing.Size(109, 20)
    Me.KryptonLabel4.TabIndex = 6
    Me.KryptonLabel4.Values.Text = "Náhled poznámky"
    '
    'KryptonLabel2
    '
    Me.KryptonLabel2.Location = New System.Drawing.Point(182, 33)
    Me.KryptonLabel2.Name = "KryptonLabel2"
    Me.KryptonLabel2.Size = New System.Drawing.Size(67, 20)
    Me.KryptonLabel2.TabIndex = 5
    Me.KryptonLabel2.Values.Text = "Poznámka"
    '
    'KryptonLabel1
    '
    Me.KryptonLabel1.Location = New System.Drawing.Point(3, 33)
    Me.KryptonLabel1.Name = "KryptonLabel1"
    Me.KryptonLabel1.Size = New System.Drawing.Size(114, 20)
    Me.KryptonLabel1.TabIndex = 4
    Me.KryptonLabel1.Values.Text = "Skupina poznámek"
    '
    'KryptonGroup2
    '
    Me.KryptonGroup2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonGroup2.Location = New System.Drawing.Point(361, 55)
    Me.KryptonGroup2.Name = "KryptonGroup2"
    '
    'KryptonGroup2.Panel
    '
    Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonRichTextBox1)
    Me.KryptonGroup2.Size = New System.Drawing.Size(296, 166)
    Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.White
    Me.KryptonGroup2.StateCommon.Back.Color2 = System.Drawing.Color.White
    Me.KryptonGroup2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
    Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.KryptonGroup2.StateCommon.Border.Rounding = 20
    Me.KryptonGroup2.TabIndex = 3
    '
    'KryptonRichTextBox1
    '
    Me.KryptonRichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.KryptonRichTextBox1.Location = New System.Drawing.Point(0, 0)
    Me.KryptonRichTextBox1.Name = "KryptonRichTextBox1"
    Me.KryptonRichTextBox1.ReadOnly = True
    Me.KryptonRichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
    Me.KryptonRichTextBox1.Size = New System.Drawing.Size(282, 152)
    Me.KryptonRichTextBox1.StateActive.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
    Me.KryptonRichTextBox1.TabIndex = 0
    Me.KryptonRichTextBox1.Text = ""
    '
    'listPoznámky
    '
    Me.listPoznámky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.listPoznámky.Location = New System.Drawing.Point(182, 55)
    Me.listPoznámky.Name = "listPoznámky"
    Me.listPoznámky.Size = New System.Drawing.Size(173, 166)
    Me.listPoznámky.TabIndex = 2
    '
    'listSložky
    '
    Me.listSložky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.listSložky.Location = New System.Drawing.Point(3, 55)
    Me.listSložky.Name = "listSložky"
    Me.listSložky.Size = New System.Drawing.Size(173, 166)
    Me.listSložky.TabIndex = 1
    '
    'KryptonLabel11
    '
    Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
    Me.KryptonLabel11.Location = New System.Drawing.Point(3, 2)
    Me.KryptonLabel11.Name = "KryptonLabel11"
    Me.KryptonLabel11.Size = New System.Drawing.Size(401, 29)
    Me.KryptonLabel11.TabIndex = 0
    Me.KryptonLabel11.Values.Text = "Vyberte poznámku, s kterou chcete pracovat"
    '
    'KryptonLabel16
    '
    Me.KryptonLabel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
    Me.KryptonLabel16.Location = New System.Drawing.Point(24, 285)
    Me.KryptonLabel16.Name = "KryptonLabel16"
    Me.KryptonLabel16.Size = New System.Drawing.Size(671, 26)
    Me.KryptonLabel16.TabIndex = 12
    Me.KryptonLabel16.Values.Text = "Upozornění: Bude pracováno s poznámkou nebo skupinou vybranou ve vrchním panelu (n" & _
        "ení-li výběr k dispozici)"
    '
    'Form_my_manager
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.KryptonPanel2)
    Me.Name = "Form_my_manager"
    Me.Size = New System.Drawing.Size(700, 655)
    CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonPanel2.ResumeLayout(False)
    Me.KryptonPanel2.PerformLayout()
    Me.KryptonGroup4.Panel.ResumeLayout(False)
    Me.KryptonGroup4.Panel.PerformLayout()
    CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup4.ResumeLayout(False)
    Me.KryptonGroup5.Panel.ResumeLayout(False)
    Me.KryptonGroup5.Panel.PerformLayout()
    CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup5.ResumeLayout(False)
    CType(Me.cbSkupinaDel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup1.Panel.ResumeLayout(False)
    Me.KryptonGroup1.Panel.PerformLayout()
    CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup1.ResumeLayout(False)
    CType(Me.cbSkupina, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup3.Panel.ResumeLayout(False)
    Me.KryptonGroup3.Panel.PerformLayout()
    CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup3.ResumeLayout(False)
    Me.KryptonGroup2.Panel.ResumeLayout(False)
    CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonGroup2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
  Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonGroup3 As ComponentFactory.Krypton.Toolkit.KryptonGroup
  Friend WithEvents listPoznámky As ComponentFactory.Krypton.Toolkit.KryptonListBox
  Friend WithEvents listSložky As ComponentFactory.Krypton.Toolkit.KryptonListBox
  Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
  Friend WithEvents KryptonRichTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
  Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
  Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents cbSkupina As ComponentFactory.Krypton.Toolkit.KryptonComboBox
  Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents txNováSkupina As ComponentFactory.Krypton.Toolkit.KryptonTextBox
  Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonGroup5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
  Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents cbSkupinaDel As ComponentFactory.Krypton.Toolkit.KryptonComboBox
  Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
  Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents KryptonGroup4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
  Friend WithEvents tbRenPoz As ComponentFactory.Krypton.Toolkit.KryptonTextBox
  Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents tbRenSkup As ComponentFactory.Krypton.Toolkit.KryptonTextBox
  Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
  Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
