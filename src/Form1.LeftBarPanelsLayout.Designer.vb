Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonButton3.Size = New System.Drawing.Size(162, 33)
        Me.KryptonButton3.TabIndex = 36
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = " Apply Tweaks"
        Me.PictureBox18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(34, 103)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 35
        Me.PictureBox18.TabStop = False
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(60, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(259, 20)
        Me.Label58.TabIndex = 34
        Me.Label58.Values.Text = "Fast connection = DSL, Cable, T1, T3 or better"
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(60, 95)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(339, 20)
        Me.Label47.TabIndex = 33
        Me.Label47.Values.Text = "Fast computer = 1 Ghz Cpu or higher, 512MB Ram or higher"
        Me.ComboBox9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Fast computer, fast connection", "Fast computer, slow connection", "Slow computer, fast connection", "Slow computer, slow connection"})
        Me.ComboBox9.Location = New System.Drawing.Point(155, 176)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox9.Size = New System.Drawing.Size(341, 23)
        Me.ComboBox9.TabIndex = 31
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(28, 179)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(118, 20)
        Me.Label46.TabIndex = 27
        Me.Label46.Values.Text = "Select optimization:"
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(19, 226)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(330, 20)
        Me.Label45.TabIndex = 26
        Me.Label45.Values.Text = "Remember to close mozilla firefox before applying tweaks!"
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(30, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(466, 20)
        Me.Label44.TabIndex = 25
        Me.Label44.Values.Text = "This section will help you optimize mozillia firefox, to run at maximum performan" & _
            "ce."
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(19, 19)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 24
        Me.PictureBox19.TabStop = False
        Me.KryptonHeaderGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup1.GroupBackStyle = CType(21, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup1.HeaderStylePrimary = CType(3, ComponentFactory.Krypton.Toolkit.HeaderStyle)
        Me.KryptonHeaderGroup1.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 58)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonButton13)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b9)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b0)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b8)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b7)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b6)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b5)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b4)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b3)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.b1)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(212, 515)
        Me.KryptonHeaderGroup1.TabIndex = 91
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Available Tweaks"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonButton13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton13.Location = New System.Drawing.Point(14, 462)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(186, 35)
        Me.KryptonButton13.TabIndex = 21
        Me.KryptonButton13.Values.Image = My.Resources.Resources.Apply_Theme
        Me.KryptonButton13.Values.Text = "Backup-Restore Center"
        Me.KryptonButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton12.Location = New System.Drawing.Point(14, 419)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(186, 35)
        Me.KryptonButton12.TabIndex = 20
        Me.KryptonButton12.Values.Image = My.Resources.Resources.Utilities
        Me.KryptonButton12.Values.Text = "Automatic Optimization"
        Me.b9.Location = New System.Drawing.Point(13, 331)
        Me.b9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(186, 36)
        Me.b9.TabIndex = 19
        Me.b9.Values.Image = My.Resources.Resources.Padlock_Opened
        Me.b9.Values.Text = "One-Click Tweaks"
        Me.b0.Location = New System.Drawing.Point(13, 371)
        Me.b0.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b0.Name = "b0"
        Me.b0.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.b0.Size = New System.Drawing.Size(186, 36)
        Me.b0.TabIndex = 18
        Me.b0.Values.Image = My.Resources.Resources.Update
        Me.b0.Values.Text = "Useful Tweaks"
        Me.b8.Location = New System.Drawing.Point(14, 291)
        Me.b8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(186, 36)
        Me.b8.TabIndex = 17
        Me.b8.Values.Image = My.Resources.Resources.MSN
        Me.b8.Values.Text = "Windows Media Player"
        Me.b7.Location = New System.Drawing.Point(14, 250)
        Me.b7.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(186, 36)
        Me.b7.TabIndex = 16
        Me.b7.Values.Image = My.Resources.Resources.Mozilla
        Me.b7.Values.Text = "Mozilla Firefox"
        Me.b6.Location = New System.Drawing.Point(14, 209)
        Me.b6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(186, 36)
        Me.b6.TabIndex = 15
        Me.b6.Values.Image = My.Resources.Resources.Internet_Explorer
        Me.b6.Values.Text = "Internet Explorer"
        Me.b5.Location = New System.Drawing.Point(14, 168)
        Me.b5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(186, 36)
        Me.b5.TabIndex = 14
        Me.b5.Values.Image = My.Resources.Resources.Power_of_Internet
        Me.b5.Values.Text = "Internet Tweaks"
        Me.b4.Location = New System.Drawing.Point(14, 127)
        Me.b4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(186, 36)
        Me.b4.TabIndex = 13
        Me.b4.Values.Image = My.Resources.Resources.Colors
        Me.b4.Values.Text = "Visual Tweaks"
        Me.b3.Location = New System.Drawing.Point(14, 86)
        Me.b3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(186, 36)
        Me.b3.TabIndex = 12
        Me.b3.Values.Image = My.Resources.Resources.Settings
        Me.b3.Values.Text = "Services Tweaks"
        Me.b2.Location = New System.Drawing.Point(14, 45)
        Me.b2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(186, 36)
        Me.b2.TabIndex = 11
        Me.b2.Values.Image = My.Resources.Resources.DLL_File
        Me.b2.Values.Text = "System Tweaks"
        Me.b1.Location = New System.Drawing.Point(14, 6)
        Me.b1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(186, 36)
        Me.b1.TabIndex = 10
        Me.b1.Values.Image = My.Resources.Resources.Hardware
        Me.b1.Values.Text = "Performance Tweaks"
        Me.KryptonManager1.GlobalPaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteModeManager)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLinkLabel28)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLinkLabel19)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonPanel1.PanelBackStyle = CType(7, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(791, 60)
        Me.KryptonPanel1.TabIndex = 92
        Me.KryptonBorderEdge1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 59)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(791, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(550, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 24)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(493, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Text = "Donate:"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(350, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Version 6.0"
        Me.KryptonLinkLabel28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel28.Location = New System.Drawing.Point(670, 14)
        Me.KryptonLinkLabel28.Name = "KryptonLinkLabel28"
        Me.KryptonLinkLabel28.Size = New System.Drawing.Size(105, 32)
        Me.KryptonLinkLabel28.TabIndex = 2
        Me.KryptonLinkLabel28.Values.Image = CType(resources.GetObject("KryptonLinkLabel28.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel28.Values.Text = "Need Help?"
        Me.KryptonLinkLabel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel19.LabelStyle = CType(5, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLinkLabel19.Location = New System.Drawing.Point(482, 34)
        Me.KryptonLinkLabel19.Name = "KryptonLinkLabel19"
        Me.KryptonLinkLabel19.Size = New System.Drawing.Size(163, 22)
        Me.KryptonLinkLabel19.TabIndex = 1
        Me.KryptonLinkLabel19.Values.Text = "Website: www.xptweaks.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(15, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(331, 50)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.ExtraText = " by Sample Author"
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "  Gartalin XP Tweak "
        Me.KryptonPanel3.Controls.Add(Me.StatusStrip1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel3.Controls.Add(Me.Panel1)
        Me.KryptonPanel3.Controls.Add(Me.PerfPanel)
        Me.KryptonPanel3.Controls.Add(Me.OneClickT)
        Me.KryptonPanel3.Controls.Add(Me.WMP)
        Me.KryptonPanel3.Controls.Add(Me.MozFirefox)
        Me.KryptonPanel3.Controls.Add(Me.IntExp)
        Me.KryptonPanel3.Controls.Add(Me.IntBoost)
        Me.KryptonPanel3.Controls.Add(Me.VisPanel)
        Me.KryptonPanel3.Controls.Add(Me.ServicesPanel)
        Me.KryptonPanel3.Controls.Add(Me.SysPanel)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = CType(38, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(791, 587)
        Me.KryptonPanel3.TabIndex = 94
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 565)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(791, 22)
        Me.StatusStrip1.TabIndex = 105
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(554, 17)
        Me.ToolStripStatusLabel1.Text = " Changes are applied automatically.    --->    You must restart your computer, f" & _
            "or changes to take effect."
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.a9)
        Me.Panel1.Controls.Add(Me.a8)
        Me.Panel1.Controls.Add(Me.a7)
        Me.Panel1.Controls.Add(Me.a6)
        Me.Panel1.Controls.Add(Me.a5)
        Me.Panel1.Controls.Add(Me.a4)
        Me.Panel1.Controls.Add(Me.a3)
        Me.Panel1.Controls.Add(Me.a2)
        Me.Panel1.Controls.Add(Me.a1)
        Me.Panel1.Location = New System.Drawing.Point(217, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(573, 493)
        Me.Panel1.TabIndex = 106
        Me.a9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a9.Location = New System.Drawing.Point(64, 439)
        Me.a9.Margin = New System.Windows.Forms.Padding(6)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(444, 40)
        Me.a9.TabIndex = 18
        Me.a9.Values.Text = "Handful power manager for laptops/netbooks"
        Me.a8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a8.Location = New System.Drawing.Point(64, 386)
        Me.a8.Margin = New System.Windows.Forms.Padding(6)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(444, 40)
        Me.a8.TabIndex = 17
        Me.a8.Values.Text = "Easily schedule shutdowns"
        Me.a7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a7.Location = New System.Drawing.Point(64, 333)
        Me.a7.Margin = New System.Windows.Forms.Padding(6)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(444, 40)
        Me.a7.TabIndex = 16
        Me.a7.Values.Text = "Manage Windows start up"
        Me.a6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a6.Location = New System.Drawing.Point(64, 280)
        Me.a6.Margin = New System.Windows.Forms.Padding(6)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(444, 40)
        Me.a6.TabIndex = 15
        Me.a6.Values.Text = "Complete Windows services manager tool"
        Me.a5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a5.Location = New System.Drawing.Point(64, 227)
        Me.a5.Margin = New System.Windows.Forms.Padding(6)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(444, 40)
        Me.a5.TabIndex = 14
        Me.a5.Values.Text = "Defrag && compact Windows registry"
        Me.a4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a4.Location = New System.Drawing.Point(64, 174)
        Me.a4.Margin = New System.Windows.Forms.Padding(6)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(444, 40)
        Me.a4.TabIndex = 13
        Me.a4.Values.Text = "Intelligent PC cleaner for your computer"
        Me.a3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a3.Location = New System.Drawing.Point(64, 121)
        Me.a3.Margin = New System.Windows.Forms.Padding(6)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(444, 40)
        Me.a3.TabIndex = 12
        Me.a3.Values.Text = "Smart RAM optimization utility"
        Me.a2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a2.Location = New System.Drawing.Point(64, 68)
        Me.a2.Margin = New System.Windows.Forms.Padding(6)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(444, 40)
        Me.a2.TabIndex = 11
        Me.a2.Values.Text = "Advance CPU optimizer utility "
        Me.a1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a1.Location = New System.Drawing.Point(64, 15)
        Me.a1.Margin = New System.Windows.Forms.Padding(6)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(444, 40)
        Me.a1.TabIndex = 10
        Me.a1.Values.Text = "Fine tune your computer to play games faster"
        Me.PerfPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerfPanel.BackColor = System.Drawing.Color.Transparent
        Me.PerfPanel.Controls.Add(Me.PerfBut2)
        Me.PerfPanel.Controls.Add(Me.PerfBut1)
        Me.PerfPanel.Controls.Add(Me.GroupBox15)
        Me.PerfPanel.Controls.Add(Me.GroupBox4)
        Me.PerfPanel.Controls.Add(Me.GroupBox2)
        Me.PerfPanel.Location = New System.Drawing.Point(217, 65)
        Me.PerfPanel.Name = "PerfPanel"
        Me.PerfPanel.Size = New System.Drawing.Size(573, 493)
        Me.PerfPanel.TabIndex = 96
        Me.PerfBut2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PerfBut2.Location = New System.Drawing.Point(289, 12)
        Me.PerfBut2.Name = "PerfBut2"
        Me.PerfBut2.Size = New System.Drawing.Size(180, 30)
        Me.PerfBut2.TabIndex = 98
        Me.PerfBut2.Values.Image = CType(resources.GetObject("PerfBut2.Values.Image"), System.Drawing.Image)
        Me.PerfBut2.Values.Text = "Performance Tweaks II"
        Me.PerfBut1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PerfBut1.Location = New System.Drawing.Point(87, 12)
        Me.PerfBut1.Name = "PerfBut1"
        Me.PerfBut1.Size = New System.Drawing.Size(180, 30)
        Me.PerfBut1.TabIndex = 97
        Me.PerfBut1.Values.Image = CType(resources.GetObject("PerfBut1.Values.Image"), System.Drawing.Image)
        Me.PerfBut1.Values.Text = "Performance Tweaks I"
        Me.OneClickT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OneClickT.BackColor = System.Drawing.Color.Transparent
        Me.OneClickT.Controls.Add(Me.GroupBox28)
        Me.OneClickT.Controls.Add(Me.GroupBox8)
        Me.OneClickT.Controls.Add(Me.GroupBox9)
        Me.OneClickT.Controls.Add(Me.GroupBox10)
        Me.OneClickT.Controls.Add(Me.GroupBox12)
        Me.OneClickT.Controls.Add(Me.GroupBox11)
        Me.OneClickT.Location = New System.Drawing.Point(217, 65)
        Me.OneClickT.Name = "OneClickT"
        Me.OneClickT.Size = New System.Drawing.Size(573, 490)
        Me.OneClickT.TabIndex = 104
        Me.GroupBox28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.KryptonButton10)
        Me.GroupBox28.Controls.Add(Me.PictureBox12)
        Me.GroupBox28.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox28.Location = New System.Drawing.Point(6, 424)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(560, 60)
        Me.GroupBox28.TabIndex = 25
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "      Rebuild Icon Cache"
        Me.KryptonButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton10.Location = New System.Drawing.Point(412, 18)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(116, 30)
        Me.KryptonButton10.TabIndex = 17
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = " Rebuild Now"
        Me.PictureBox12.Image = My.Resources.Resources.Colors
        Me.PictureBox12.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 16
        Me.PictureBox12.TabStop = False
        Me.KryptonLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(12, 27)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(293, 20)
        Me.KryptonLabel3.TabIndex = 11
        Me.KryptonLabel3.Values.Text = "Rebuild icon cache to fix incorrectly displayed icons."
        Me.WMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WMP.BackColor = System.Drawing.Color.Transparent
        Me.WMP.Controls.Add(Me.PictureBox1)
        Me.WMP.Controls.Add(Me.GroupBox31)
        Me.WMP.Location = New System.Drawing.Point(217, 65)
        Me.WMP.Name = "WMP"
        Me.WMP.Size = New System.Drawing.Size(573, 490)
        Me.WMP.TabIndex = 103
        Me.MozFirefox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MozFirefox.BackColor = System.Drawing.Color.Transparent
        Me.MozFirefox.Controls.Add(Me.GroupBox24)
        Me.MozFirefox.Controls.Add(Me.PictureBox19)
        Me.MozFirefox.Controls.Add(Me.GroupBox26)
        Me.MozFirefox.Location = New System.Drawing.Point(217, 65)
        Me.MozFirefox.Name = "MozFirefox"
        Me.MozFirefox.Size = New System.Drawing.Size(573, 490)
        Me.MozFirefox.TabIndex = 102
        Me.GroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox24.Controls.Add(Me.KryptonButton9)
        Me.GroupBox24.Controls.Add(Me.KryptonLabel7)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox24.Location = New System.Drawing.Point(8, 370)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(554, 108)
        Me.GroupBox24.TabIndex = 37
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Undo Tweaks"
        Me.KryptonButton9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton9.Location = New System.Drawing.Point(203, 65)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(149, 30)
        Me.KryptonButton9.TabIndex = 36
        Me.KryptonButton9.Values.Image = CType(resources.GetObject("KryptonButton9.Values.Image"), System.Drawing.Image)
        Me.KryptonButton9.Values.Text = " Undo Tweaks"
        Me.KryptonLabel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(21, 28)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(510, 20)
        Me.KryptonLabel7.TabIndex = 25
        Me.KryptonLabel7.Values.Text = "Push this button, if you want to undo Mozilla Firefox tweaks, made by Gartalin Ultimate" & _
            " Tweaker."
        Me.IntExp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntExp.BackColor = System.Drawing.Color.Transparent
        Me.IntExp.Controls.Add(Me.PictureBox10)
        Me.IntExp.Controls.Add(Me.PictureBox11)
        Me.IntExp.Controls.Add(Me.GroupBox30)
        Me.IntExp.Controls.Add(Me.GroupBox20)
        Me.IntExp.Location = New System.Drawing.Point(217, 65)
        Me.IntExp.Name = "IntExp"
        Me.IntExp.Size = New System.Drawing.Size(573, 490)
        Me.IntExp.TabIndex = 101
        Me.IntBoost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntBoost.BackColor = System.Drawing.Color.Transparent
        Me.IntBoost.Controls.Add(Me.KryptonButton11)
        Me.IntBoost.Controls.Add(Me.PictureBox9)
        Me.IntBoost.Controls.Add(Me.GroupBox7)
        Me.IntBoost.Controls.Add(Me.Label1)
        Me.IntBoost.Controls.Add(Me.ComboBox7)
        Me.IntBoost.Location = New System.Drawing.Point(217, 65)
        Me.IntBoost.Name = "IntBoost"
        Me.IntBoost.Size = New System.Drawing.Size(573, 490)
        Me.IntBoost.TabIndex = 100
        Me.KryptonButton11.Location = New System.Drawing.Point(230, 449)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(209, 30)
        Me.KryptonButton11.TabIndex = 34
        Me.KryptonButton11.Values.Image = My.Resources.Resources.GoLtrHS
        Me.KryptonButton11.Values.Text = "Choose connection speed"
        Me.VisPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisPanel.BackColor = System.Drawing.Color.Transparent
        Me.VisPanel.Controls.Add(Me.KryptonCheckButton5)
        Me.VisPanel.Controls.Add(Me.KryptonCheckButton7)
        Me.VisPanel.Controls.Add(Me.GroupBox5)
        Me.VisPanel.Controls.Add(Me.GroupBox3)
        Me.VisPanel.Controls.Add(Me.GroupBox17)
        Me.VisPanel.Location = New System.Drawing.Point(217, 65)
        Me.VisPanel.Name = "VisPanel"
        Me.VisPanel.Size = New System.Drawing.Size(573, 490)
        Me.VisPanel.TabIndex = 99
        Me.KryptonCheckButton5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(288, 15)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(180, 30)
        Me.KryptonCheckButton5.TabIndex = 99
        Me.KryptonCheckButton5.Values.Image = CType(resources.GetObject("KryptonCheckButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton5.Values.Text = "Visual Tweaks II"
        Me.KryptonCheckButton7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton7.Location = New System.Drawing.Point(97, 15)
        Me.KryptonCheckButton7.Name = "KryptonCheckButton7"
        Me.KryptonCheckButton7.Size = New System.Drawing.Size(180, 30)
        Me.KryptonCheckButton7.TabIndex = 97
        Me.KryptonCheckButton7.Values.Image = CType(resources.GetObject("KryptonCheckButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton7.Values.Text = "Visual Tweaks I"
        Me.ServicesPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServicesPanel.BackColor = System.Drawing.Color.Transparent
        Me.ServicesPanel.Controls.Add(Me.KryptonCheckButton4)
        Me.ServicesPanel.Controls.Add(Me.KryptonCheckButton6)
        Me.ServicesPanel.Controls.Add(Me.GroupBox19)
        Me.ServicesPanel.Controls.Add(Me.GroupBox18)
        Me.ServicesPanel.Location = New System.Drawing.Point(217, 65)
        Me.ServicesPanel.Name = "ServicesPanel"
        Me.ServicesPanel.Size = New System.Drawing.Size(573, 490)
        Me.ServicesPanel.TabIndex = 98
        Me.KryptonCheckButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(288, 21)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(180, 30)
        Me.KryptonCheckButton4.TabIndex = 99
    End Sub
End Class
