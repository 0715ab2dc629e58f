<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mini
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mini))
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.GroupForm = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblNázev = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNázevGold = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.timOpacitingON = New System.Windows.Forms.Timer(Me.components)
        Me.timOpacityOFF = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonCheckButton6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        CType(Me.GroupForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupForm.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonCheckButton5
        '
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(8, 53)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton5.TabIndex = 16
        Me.KryptonCheckButton5.Values.Text = ""
        '
        'KryptonCheckButton4
        '
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(8, 152)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton4.TabIndex = 9
        Me.KryptonCheckButton4.Values.Text = ""
        '
        'KryptonCheckButton2
        '
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(8, 119)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton2.TabIndex = 8
        Me.KryptonCheckButton2.Values.Text = ""
        '
        'KryptonCheckButton3
        '
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(8, 86)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton3.TabIndex = 7
        Me.KryptonCheckButton3.Values.Text = ""
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Checked = True
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(8, 20)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton1.TabIndex = 1
        Me.KryptonCheckButton1.Values.Text = ""
        '
        'GroupForm
        '
        Me.GroupForm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupForm.Location = New System.Drawing.Point(100, 3)
        Me.GroupForm.Name = "GroupForm"
        Me.GroupForm.Panel.AutoScroll = True
        Me.GroupForm.Size = New System.Drawing.Size(224, 355)
        Me.GroupForm.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.GroupForm.StateCommon.Border.Color1 = System.Drawing.Color.Gold
        Me.GroupForm.StateCommon.Border.Color2 = System.Drawing.Color.Black
        Me.GroupForm.StateCommon.Border.ColorStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.GroupForm.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GroupForm.StateCommon.Border.Rounding = 20
        Me.GroupForm.StateCommon.Border.Width = 3
        Me.GroupForm.TabIndex = 0
        '
        'lblNázev
        '
        Me.lblNázev.Location = New System.Drawing.Point(85, 18)
        Me.lblNázev.Name = "lblNázev"
        Me.lblNázev.Size = New System.Drawing.Size(203, 49)
        Me.lblNázev.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNázev.StateCommon.ShortText.Color2 = System.Drawing.Color.Gold
        Me.lblNázev.StateCommon.ShortText.ColorStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.lblNázev.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNázev.StateCommon.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAliasGridFit
        Me.lblNázev.TabIndex = 2
        Me.lblNázev.Values.Text = "MideZa mini"
        '
        'lblNázevGold
        '
        Me.lblNázevGold.Location = New System.Drawing.Point(85, 0)
        Me.lblNázevGold.Name = "lblNázevGold"
        Me.lblNázevGold.Size = New System.Drawing.Size(60, 26)
        Me.lblNázevGold.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNázevGold.StateCommon.ShortText.Color2 = System.Drawing.Color.Gold
        Me.lblNázevGold.StateCommon.ShortText.ColorStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.lblNázevGold.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNázevGold.StateCommon.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.AntiAlias
        Me.lblNázevGold.TabIndex = 1
        Me.lblNázevGold.Values.Text = "Gold!"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Location = New System.Drawing.Point(18, 2)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(62, 62)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Image = CType(resources.GetObject("KryptonPanel2.StateCommon.Image"), System.Drawing.Image)
        Me.KryptonPanel2.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonPanel2.TabIndex = 0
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
        'KryptonContextMenuItems1
        '
        '
        'KryptonContextMenuItems3
        '
        '
        'KryptonContextMenuItems4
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
        Me.KryptonGroup1.Size = New System.Drawing.Size(329, 74)
        Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.ColorStyle = CType(42, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup1.StateCommon.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.KryptonGroup1.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.KryptonGroup1.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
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
        Me.KryptonPanel3.Size = New System.Drawing.Size(329, 436)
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
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton8)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton9)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton10)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.GroupForm)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonCheckButton2)
        Me.KryptonGroup2.Size = New System.Drawing.Size(329, 362)
        Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.TabIndex = 21
        '
        'KryptonCheckButton6
        '
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(8, 183)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton6.TabIndex = 17
        Me.KryptonCheckButton6.Values.Text = ""
        '
        'KryptonCheckButton7
        '
        Me.KryptonCheckButton7.Location = New System.Drawing.Point(8, 216)
        Me.KryptonCheckButton7.Name = "KryptonCheckButton7"
        Me.KryptonCheckButton7.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton7.TabIndex = 21
        Me.KryptonCheckButton7.Values.Text = ""
        '
        'KryptonCheckButton8
        '
        Me.KryptonCheckButton8.Location = New System.Drawing.Point(8, 315)
        Me.KryptonCheckButton8.Name = "KryptonCheckButton8"
        Me.KryptonCheckButton8.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton8.TabIndex = 20
        Me.KryptonCheckButton8.Values.Text = ""
        '
        'KryptonCheckButton9
        '
        Me.KryptonCheckButton9.Location = New System.Drawing.Point(8, 249)
        Me.KryptonCheckButton9.Name = "KryptonCheckButton9"
        Me.KryptonCheckButton9.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton9.TabIndex = 18
        Me.KryptonCheckButton9.Values.Text = ""
        '
        'KryptonCheckButton10
        '
        Me.KryptonCheckButton10.Location = New System.Drawing.Point(8, 282)
        Me.KryptonCheckButton10.Name = "KryptonCheckButton10"
        Me.KryptonCheckButton10.Size = New System.Drawing.Size(84, 25)
        Me.KryptonCheckButton10.TabIndex = 19
        Me.KryptonCheckButton10.Values.Text = ""
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton5)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton4)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton2)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton3)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton1)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton6)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton7)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton8)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton9)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton10)
        Me.KryptonCheckSet1.CheckedButton = Me.KryptonCheckButton1
        '
        'mini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(329, 436)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.GroupBackStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.GroupBorderStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(345, 474)
        Me.MinimumSize = New System.Drawing.Size(345, 474)
        Me.Name = "mini"
        Me.Opacity = 0.0R
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.None
        Me.StateCommon.Border.Rounding = 7
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.Black
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.OverlayHeaders = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.Black
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.Black
        Me.Text = "Gold! MideZa mini"
        CType(Me.GroupForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupForm.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupForm As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblNázev As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNázevGold As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents timOpacitingON As System.Windows.Forms.Timer
    Friend WithEvents timOpacityOFF As System.Windows.Forms.Timer
    Friend WithEvents KryptonCheckButton2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonContextMenuItems1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItems3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItems4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonCheckButton6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton8 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton9 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton10 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
End Class
