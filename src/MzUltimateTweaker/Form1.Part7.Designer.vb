Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonLinkLabel2.Values.ExtraText = ""
        Me.KryptonLinkLabel2.Values.Image = CType(resources.GetObject("KryptonLinkLabel2.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel2.Values.Text = "System Tweaks"
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(14, 12)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(130, 19)
        Me.KryptonLinkLabel1.TabIndex = 0
        Me.KryptonLinkLabel1.Text = "Performance Tweaks"
        Me.KryptonLinkLabel1.Values.ExtraText = ""
        Me.KryptonLinkLabel1.Values.Image = CType(resources.GetObject("KryptonLinkLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel1.Values.Text = "Performance Tweaks"
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLinkLabel28)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLinkLabel19)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.KryptonPanel1.Size = New System.Drawing.Size(762, 60)
        Me.KryptonPanel1.TabIndex = 92
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(541, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 24)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(488, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(49, 19)
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Text = "Donate:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Donate:"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(404, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Version 5.9"
        Me.KryptonLinkLabel28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel28.Location = New System.Drawing.Point(643, 14)
        Me.KryptonLinkLabel28.Name = "KryptonLinkLabel28"
        Me.KryptonLinkLabel28.Size = New System.Drawing.Size(103, 32)
        Me.KryptonLinkLabel28.TabIndex = 2
        Me.KryptonLinkLabel28.Text = " Need Help?"
        Me.KryptonLinkLabel28.Values.ExtraText = ""
        Me.KryptonLinkLabel28.Values.Image = CType(resources.GetObject("KryptonLinkLabel28.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel28.Values.Text = " Need Help?"
        Me.KryptonLinkLabel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLinkLabel19.Location = New System.Drawing.Point(484, 34)
        Me.KryptonLinkLabel19.Name = "KryptonLinkLabel19"
        Me.KryptonLinkLabel19.Size = New System.Drawing.Size(149, 21)
        Me.KryptonLinkLabel19.TabIndex = 1
        Me.KryptonLinkLabel19.Text = "Website: www.pc-tuner.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.KryptonLinkLabel19.Values.ExtraText = ""
        Me.KryptonLinkLabel19.Values.Image = Nothing
        Me.KryptonLinkLabel19.Values.Text = "Website: www.pc-tuner.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(15, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(378, 50)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "  Gartalin Ultimate Tweaker "
        Me.KryptonLabel1.Values.ExtraText = " by Alex Example"
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "  Gartalin Ultimate Tweaker "
        Me.KryptonPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.StatusStrip1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonHeaderGroup2)
        Me.KryptonPanel3.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel3.Controls.Add(Me.SysPanel)
        Me.KryptonPanel3.Controls.Add(Me.PerfPanel)
        Me.KryptonPanel3.Controls.Add(Me.OneClickT)
        Me.KryptonPanel3.Controls.Add(Me.WMP)
        Me.KryptonPanel3.Controls.Add(Me.MozFirefox)
        Me.KryptonPanel3.Controls.Add(Me.IntExp)
        Me.KryptonPanel3.Controls.Add(Me.IntBoost)
        Me.KryptonPanel3.Controls.Add(Me.VisPanel)
        Me.KryptonPanel3.Controls.Add(Me.ServicesPanel)
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonPanel3.Size = New System.Drawing.Size(762, 652)
        Me.KryptonPanel3.TabIndex = 94
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 630)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(762, 22)
        Me.StatusStrip1.TabIndex = 105
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(505, 17)
        Me.ToolStripStatusLabel1.Text = " Changes are applied automatically.    --->    You must restart your computer, fo" & _
            "r changes to take effect."
        Me.KryptonHeaderGroup2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup2.AutoSize = True
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ButtonSpecHeaderGroup2})
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(8, 366)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonPanel5)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(192, 254)
        Me.KryptonHeaderGroup2.TabIndex = 93
        Me.KryptonHeaderGroup2.Text = " Useful Tools "
        Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = " Useful Tools "
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup2.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
        Me.ButtonSpecHeaderGroup2.ExtraText = ""
        Me.ButtonSpecHeaderGroup2.Image = Nothing
        Me.ButtonSpecHeaderGroup2.Text = ""
        Me.ButtonSpecHeaderGroup2.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowUp
        Me.ButtonSpecHeaderGroup2.UniqueName = "F06841C8070E4CB9F06841C8070E4CB9"
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel20)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel21)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel22)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel23)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel24)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel25)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel26)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLinkLabel27)
        Me.KryptonPanel5.Location = New System.Drawing.Point(-1, -2)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonPanel5.Size = New System.Drawing.Size(190, 223)
        Me.KryptonPanel5.TabIndex = 9
        Me.KryptonLinkLabel20.Location = New System.Drawing.Point(14, 197)
        Me.KryptonLinkLabel20.Name = "KryptonLinkLabel20"
        Me.KryptonLinkLabel20.Size = New System.Drawing.Size(124, 19)
        Me.KryptonLinkLabel20.TabIndex = 7
        Me.KryptonLinkLabel20.Text = "Gartalin Registry Backup"
        Me.KryptonLinkLabel20.Values.ExtraText = ""
        Me.KryptonLinkLabel20.Values.Image = CType(resources.GetObject("KryptonLinkLabel20.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel20.Values.Text = "Gartalin Registry Backup"
        Me.KryptonLinkLabel21.Location = New System.Drawing.Point(14, 170)
        Me.KryptonLinkLabel21.Name = "KryptonLinkLabel21"
        Me.KryptonLinkLabel21.Size = New System.Drawing.Size(138, 19)
        Me.KryptonLinkLabel21.TabIndex = 6
        Me.KryptonLinkLabel21.Text = "Gartalin Registry Optimizer"
        Me.KryptonLinkLabel21.Values.ExtraText = ""
        Me.KryptonLinkLabel21.Values.Image = CType(resources.GetObject("KryptonLinkLabel21.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel21.Values.Text = "Gartalin Registry Optimizer"
        Me.KryptonLinkLabel22.Location = New System.Drawing.Point(13, 143)
        Me.KryptonLinkLabel22.Name = "KryptonLinkLabel22"
        Me.KryptonLinkLabel22.Size = New System.Drawing.Size(148, 19)
        Me.KryptonLinkLabel22.TabIndex = 5
        Me.KryptonLinkLabel22.Text = "Gartalin Shutdown Scheduler"
        Me.KryptonLinkLabel22.Values.ExtraText = ""
        Me.KryptonLinkLabel22.Values.Image = CType(resources.GetObject("KryptonLinkLabel22.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel22.Values.Text = "Gartalin Shutdown Scheduler"
        Me.KryptonLinkLabel23.Location = New System.Drawing.Point(14, 116)
        Me.KryptonLinkLabel23.Name = "KryptonLinkLabel23"
        Me.KryptonLinkLabel23.Size = New System.Drawing.Size(129, 19)
        Me.KryptonLinkLabel23.TabIndex = 4
        Me.KryptonLinkLabel23.Text = "Gartalin Ultimate Cleaner"
        Me.KryptonLinkLabel23.Values.ExtraText = ""
        Me.KryptonLinkLabel23.Values.Image = CType(resources.GetObject("KryptonLinkLabel23.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel23.Values.Text = "Gartalin Ultimate Cleaner"
        Me.KryptonLinkLabel24.Location = New System.Drawing.Point(14, 89)
        Me.KryptonLinkLabel24.Name = "KryptonLinkLabel24"
        Me.KryptonLinkLabel24.Size = New System.Drawing.Size(133, 19)
        Me.KryptonLinkLabel24.TabIndex = 3
        Me.KryptonLinkLabel24.Text = "Gartalin Services Manager"
        Me.KryptonLinkLabel24.Values.ExtraText = ""
        Me.KryptonLinkLabel24.Values.Image = CType(resources.GetObject("KryptonLinkLabel24.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel24.Values.Text = "Gartalin Services Manager"
        Me.KryptonLinkLabel25.Location = New System.Drawing.Point(14, 62)
        Me.KryptonLinkLabel25.Name = "KryptonLinkLabel25"
        Me.KryptonLinkLabel25.Size = New System.Drawing.Size(131, 19)
        Me.KryptonLinkLabel25.TabIndex = 2
        Me.KryptonLinkLabel25.Text = "Gartalin StartUp Manager"
        Me.KryptonLinkLabel25.Values.ExtraText = ""
        Me.KryptonLinkLabel25.Values.Image = CType(resources.GetObject("KryptonLinkLabel25.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel25.Values.Text = "Gartalin StartUp Manager"
        Me.KryptonLinkLabel26.Location = New System.Drawing.Point(14, 35)
        Me.KryptonLinkLabel26.Name = "KryptonLinkLabel26"
        Me.KryptonLinkLabel26.Size = New System.Drawing.Size(109, 19)
        Me.KryptonLinkLabel26.TabIndex = 1
        Me.KryptonLinkLabel26.Text = "Gartalin Ram Booster"
        Me.KryptonLinkLabel26.Values.ExtraText = ""
        Me.KryptonLinkLabel26.Values.Image = CType(resources.GetObject("KryptonLinkLabel26.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel26.Values.Text = "Gartalin Ram Booster"
        Me.KryptonLinkLabel27.Location = New System.Drawing.Point(14, 8)
        Me.KryptonLinkLabel27.Name = "KryptonLinkLabel27"
        Me.KryptonLinkLabel27.Size = New System.Drawing.Size(125, 19)
        Me.KryptonLinkLabel27.TabIndex = 0
        Me.KryptonLinkLabel27.Text = "Gartalin Cpu Accelerator"
        Me.KryptonLinkLabel27.Values.ExtraText = ""
        Me.KryptonLinkLabel27.Values.Image = CType(resources.GetObject("KryptonLinkLabel27.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel27.Values.Text = "Gartalin Cpu Accelerator"
        Me.SysPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SysPanel.BackColor = System.Drawing.Color.Transparent
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton3)
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton1)
        Me.SysPanel.Controls.Add(Me.KryptonCheckButton2)
        Me.SysPanel.Controls.Add(Me.GroupBox21)
        Me.SysPanel.Controls.Add(Me.GroupBox16)
        Me.SysPanel.Controls.Add(Me.GroupBox14)
        Me.SysPanel.Controls.Add(Me.GroupBox36)
        Me.SysPanel.Controls.Add(Me.GroupBox13)
        Me.SysPanel.Controls.Add(Me.GroupBox6)
        Me.SysPanel.Location = New System.Drawing.Point(204, 65)
        Me.SysPanel.Name = "SysPanel"
        Me.SysPanel.Size = New System.Drawing.Size(557, 545)
        Me.SysPanel.TabIndex = 97
        Me.KryptonCheckButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(194, 21)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(170, 26)
        Me.KryptonCheckButton3.TabIndex = 99
        Me.KryptonCheckButton3.Text = "Windows Tweaks II"
        Me.KryptonCheckButton3.Values.ExtraText = ""
        Me.KryptonCheckButton3.Values.Image = CType(resources.GetObject("KryptonCheckButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton3.Values.Text = "Windows Tweaks II"
        Me.KryptonCheckButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(372, 21)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(171, 26)
        Me.KryptonCheckButton1.TabIndex = 98
        Me.KryptonCheckButton1.Text = "StartUp - Shutdown"
        Me.KryptonCheckButton1.Values.ExtraText = ""
        Me.KryptonCheckButton1.Values.Image = CType(resources.GetObject("KryptonCheckButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.Text = "StartUp - Shutdown"
        Me.KryptonCheckButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(15, 21)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(170, 26)
        Me.KryptonCheckButton2.TabIndex = 97
        Me.KryptonCheckButton2.Text = "Windows Tweaks I"
        Me.KryptonCheckButton2.Values.ExtraText = ""
        Me.KryptonCheckButton2.Values.Image = CType(resources.GetObject("KryptonCheckButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton2.Values.Text = "Windows Tweaks I"
        Me.PerfPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerfPanel.BackColor = System.Drawing.Color.Transparent
        Me.PerfPanel.Controls.Add(Me.PerfBut2)
        Me.PerfPanel.Controls.Add(Me.PerfBut1)
        Me.PerfPanel.Controls.Add(Me.GroupBox2)
        Me.PerfPanel.Controls.Add(Me.GroupBox4)
        Me.PerfPanel.Controls.Add(Me.GroupBox15)
        Me.PerfPanel.Location = New System.Drawing.Point(204, 65)
        Me.PerfPanel.Name = "PerfPanel"
        Me.PerfPanel.Size = New System.Drawing.Size(557, 547)
        Me.PerfPanel.TabIndex = 96
        Me.PerfBut2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PerfBut2.Location = New System.Drawing.Point(281, 19)
        Me.PerfBut2.Name = "PerfBut2"
        Me.PerfBut2.Size = New System.Drawing.Size(180, 26)
        Me.PerfBut2.TabIndex = 98
        Me.PerfBut2.Text = "Performance Tweaks II"
        Me.PerfBut2.Values.ExtraText = ""
        Me.PerfBut2.Values.Image = CType(resources.GetObject("PerfBut2.Values.Image"), System.Drawing.Image)
        Me.PerfBut2.Values.Text = "Performance Tweaks II"
        Me.PerfBut1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PerfBut1.Location = New System.Drawing.Point(79, 19)
        Me.PerfBut1.Name = "PerfBut1"
        Me.PerfBut1.Size = New System.Drawing.Size(180, 26)
        Me.PerfBut1.TabIndex = 97
        Me.PerfBut1.Text = "Performance Tweaks I"
        Me.PerfBut1.Values.ExtraText = ""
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
        Me.OneClickT.Location = New System.Drawing.Point(204, 65)
        Me.OneClickT.Name = "OneClickT"
        Me.OneClickT.Size = New System.Drawing.Size(557, 545)
        Me.OneClickT.TabIndex = 104
        Me.GroupBox28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.KryptonButton10)
        Me.GroupBox28.Controls.Add(Me.PictureBox12)
        Me.GroupBox28.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox28.Location = New System.Drawing.Point(6, 412)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(544, 57)
        Me.GroupBox28.TabIndex = 25
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "      Rebuild Icon Cache"
        Me.KryptonButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton10.Location = New System.Drawing.Point(396, 20)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton10.TabIndex = 17
        Me.KryptonButton10.Text = " Rebuild Now"
        Me.KryptonButton10.Values.ExtraText = ""
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedTracking = Nothing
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
        Me.KryptonLabel3.Location = New System.Drawing.Point(12, 26)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(268, 19)
        Me.KryptonLabel3.TabIndex = 11
        Me.KryptonLabel3.Text = "Rebuild icon cache to fix incorrectly displayed icons."
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Rebuild icon cache to fix incorrectly displayed icons."
        Me.WMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WMP.BackColor = System.Drawing.Color.Transparent
        Me.WMP.Controls.Add(Me.PictureBox1)
        Me.WMP.Controls.Add(Me.GroupBox31)
        Me.WMP.Location = New System.Drawing.Point(204, 65)
        Me.WMP.Name = "WMP"
        Me.WMP.Size = New System.Drawing.Size(557, 545)
        Me.WMP.TabIndex = 103
        Me.MozFirefox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MozFirefox.BackColor = System.Drawing.Color.Transparent
        Me.MozFirefox.Controls.Add(Me.GroupBox24)
        Me.MozFirefox.Controls.Add(Me.PictureBox19)
        Me.MozFirefox.Controls.Add(Me.GroupBox26)
        Me.MozFirefox.Location = New System.Drawing.Point(204, 65)
        Me.MozFirefox.Name = "MozFirefox"
        Me.MozFirefox.Size = New System.Drawing.Size(557, 545)
        Me.MozFirefox.TabIndex = 102
        Me.GroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox24.Controls.Add(Me.KryptonButton9)
        Me.GroupBox24.Controls.Add(Me.KryptonLabel7)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox24.Location = New System.Drawing.Point(8, 399)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(538, 98)
        Me.GroupBox24.TabIndex = 37
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Undo Tweaks"
        Me.KryptonButton9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton9.Location = New System.Drawing.Point(220, 60)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(149, 26)
        Me.KryptonButton9.TabIndex = 36
        Me.KryptonButton9.Text = " Undo Tweaks"
        Me.KryptonButton9.Values.ExtraText = ""
        Me.KryptonButton9.Values.Image = CType(resources.GetObject("KryptonButton9.Values.Image"), System.Drawing.Image)
        Me.KryptonButton9.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton9.Values.Text = " Undo Tweaks"
        Me.KryptonLabel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(13, 27)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(467, 19)
        Me.KryptonLabel7.TabIndex = 25
        Me.KryptonLabel7.Text = "Push this button, if you want to undo Mozilla Firefox tweaks, made by Gartalin Ultimate " & _
            "Tweaker."
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Push this button, if you want to undo Mozilla Firefox tweaks, made by Gartalin Ultimate " & _
            "Tweaker."
        Me.IntExp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntExp.BackColor = System.Drawing.Color.Transparent
        Me.IntExp.Controls.Add(Me.PictureBox10)
        Me.IntExp.Controls.Add(Me.PictureBox11)
        Me.IntExp.Controls.Add(Me.GroupBox30)
        Me.IntExp.Controls.Add(Me.GroupBox20)
        Me.IntExp.Location = New System.Drawing.Point(204, 65)
        Me.IntExp.Name = "IntExp"
        Me.IntExp.Size = New System.Drawing.Size(557, 545)
        Me.IntExp.TabIndex = 101
        Me.IntBoost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntBoost.BackColor = System.Drawing.Color.Transparent
        Me.IntBoost.Controls.Add(Me.KryptonButton11)
        Me.IntBoost.Controls.Add(Me.PictureBox9)
        Me.IntBoost.Controls.Add(Me.GroupBox7)
        Me.IntBoost.Controls.Add(Me.Label1)
        Me.IntBoost.Controls.Add(Me.ComboBox7)
        Me.IntBoost.Location = New System.Drawing.Point(204, 65)
        Me.IntBoost.Name = "IntBoost"
        Me.IntBoost.Size = New System.Drawing.Size(557, 545)
        Me.IntBoost.TabIndex = 100
        Me.KryptonButton11.Location = New System.Drawing.Point(230, 433)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(209, 27)
        Me.KryptonButton11.TabIndex = 34
        Me.KryptonButton11.Text = "Choose connection speed"
        Me.KryptonButton11.Values.ExtraText = ""
        Me.KryptonButton11.Values.Image = My.Resources.Resources.GoLtrHS
        Me.KryptonButton11.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton11.Values.Text = "Choose connection speed"
        Me.VisPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisPanel.BackColor = System.Drawing.Color.Transparent
        Me.VisPanel.Controls.Add(Me.KryptonCheckButton5)
        Me.VisPanel.Controls.Add(Me.KryptonCheckButton7)
        Me.VisPanel.Controls.Add(Me.GroupBox17)
        Me.VisPanel.Controls.Add(Me.GroupBox5)
        Me.VisPanel.Controls.Add(Me.GroupBox3)
        Me.VisPanel.Location = New System.Drawing.Point(204, 65)
        Me.VisPanel.Name = "VisPanel"
        Me.VisPanel.Size = New System.Drawing.Size(557, 545)
        Me.VisPanel.TabIndex = 99
        Me.KryptonCheckButton5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(280, 18)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(180, 26)
        Me.KryptonCheckButton5.TabIndex = 99
        Me.KryptonCheckButton5.Text = "Visual Tweaks II"
        Me.KryptonCheckButton5.Values.ExtraText = ""
        Me.KryptonCheckButton5.Values.Image = CType(resources.GetObject("KryptonCheckButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton5.Values.Text = "Visual Tweaks II"
        Me.KryptonCheckButton7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton7.Location = New System.Drawing.Point(89, 18)
        Me.KryptonCheckButton7.Name = "KryptonCheckButton7"
        Me.KryptonCheckButton7.Size = New System.Drawing.Size(180, 26)
        Me.KryptonCheckButton7.TabIndex = 97
        Me.KryptonCheckButton7.Text = "Visual Tweaks I"
        Me.KryptonCheckButton7.Values.ExtraText = ""
        Me.KryptonCheckButton7.Values.Image = CType(resources.GetObject("KryptonCheckButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton7.Values.Text = "Visual Tweaks I"
        Me.ServicesPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServicesPanel.BackColor = System.Drawing.Color.Transparent
        Me.ServicesPanel.Controls.Add(Me.KryptonCheckButton4)
        Me.ServicesPanel.Controls.Add(Me.KryptonCheckButton6)
        Me.ServicesPanel.Controls.Add(Me.GroupBox18)
        Me.ServicesPanel.Controls.Add(Me.GroupBox19)
        Me.ServicesPanel.Location = New System.Drawing.Point(204, 65)
        Me.ServicesPanel.Name = "ServicesPanel"
        Me.ServicesPanel.Size = New System.Drawing.Size(557, 545)
        Me.ServicesPanel.TabIndex = 98
        Me.KryptonCheckButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(280, 21)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(180, 26)
        Me.KryptonCheckButton4.TabIndex = 99
        Me.KryptonCheckButton4.Text = " Internet Tweaks"
        Me.KryptonCheckButton4.Values.ExtraText = ""
        Me.KryptonCheckButton4.Values.Image = CType(resources.GetObject("KryptonCheckButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton4.Values.Text = " Internet Tweaks"
        Me.KryptonCheckButton6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(89, 21)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(180, 26)
        Me.KryptonCheckButton6.TabIndex = 97
        Me.KryptonCheckButton6.Text = " System Tweaks"
        Me.KryptonCheckButton6.Values.ExtraText = ""
        Me.KryptonCheckButton6.Values.Image = CType(resources.GetObject("KryptonCheckButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton6.Values.Text = " System Tweaks"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel10)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel11)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel12)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel13)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel14)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel15)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel16)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel17)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel18)
        Me.KryptonPanel4.Location = New System.Drawing.Point(-1, -2)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonPanel4.Size = New System.Drawing.Size(185, 259)
        Me.KryptonPanel4.TabIndex = 9
        Me.KryptonLinkLabel10.Location = New System.Drawing.Point(14, 228)
        Me.KryptonLinkLabel10.Name = "KryptonLinkLabel10"
        Me.KryptonLinkLabel10.Size = New System.Drawing.Size(114, 19)
        Me.KryptonLinkLabel10.TabIndex = 8
        Me.KryptonLinkLabel10.Text = "One Click Tweaks"
        Me.KryptonLinkLabel10.Values.ExtraText = ""
        Me.KryptonLinkLabel10.Values.Image = CType(resources.GetObject("KryptonLinkLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel10.Values.Text = "One Click Tweaks"
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(14, 201)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(141, 19)
        Me.KryptonLinkLabel11.TabIndex = 7
        Me.KryptonLinkLabel11.Text = "Windows Media Player"
        Me.KryptonLinkLabel11.Values.ExtraText = ""
        Me.KryptonLinkLabel11.Values.Image = CType(resources.GetObject("KryptonLinkLabel11.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel11.Values.Text = "Windows Media Player"
        Me.KryptonLinkLabel12.Location = New System.Drawing.Point(14, 174)
        Me.KryptonLinkLabel12.Name = "KryptonLinkLabel12"
        Me.KryptonLinkLabel12.Size = New System.Drawing.Size(100, 19)
        Me.KryptonLinkLabel12.TabIndex = 6
        Me.KryptonLinkLabel12.Text = "Mozilla Firefox"
        Me.KryptonLinkLabel12.Values.ExtraText = ""
        Me.KryptonLinkLabel12.Values.Image = CType(resources.GetObject("KryptonLinkLabel12.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel12.Values.Text = "Mozilla Firefox"
        Me.KryptonLinkLabel13.Location = New System.Drawing.Point(13, 147)
        Me.KryptonLinkLabel13.Name = "KryptonLinkLabel13"
    End Sub
End Class
End Namespace
