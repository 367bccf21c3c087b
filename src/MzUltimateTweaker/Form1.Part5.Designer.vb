Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Button16.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.Label42)
        Me.GroupBox41.Controls.Add(Me.Button17)
        Me.GroupBox41.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox41.TabIndex = 20
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Disable RGW"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label42.Location = New System.Drawing.Point(12, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(232, 34)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomend" & _
            "ed, Click)"
        Me.Label42.Values.ExtraText = ""
        Me.Label42.Values.Image = Nothing
        Me.Label42.Values.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomend" & _
            "ed, Click)"
        '
        'Button17
        '
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(354, 11)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(71, 36)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "  OK!"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(28, 403)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.TabIndex = 33
        Me.PictureBox9.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(49, 404)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 19)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Auto Optimize For:"
        Me.Label1.Values.ExtraText = ""
        Me.Label1.Values.Image = Nothing
        Me.Label1.Values.Text = "Auto Optimize For:"
        '
        'ComboBox7
        '
        Me.ComboBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Dial-Up Modem (56 Kbps)", "ISDN (64 - 128 Kbps)", "DSL / Cable (up to 2 Mbps)", "DSL / Cable / LAN (over 2 Mbps)"})
        Me.ComboBox7.Location = New System.Drawing.Point(168, 403)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.[No]
        Me.ComboBox7.Size = New System.Drawing.Size(325, 23)
        Me.ComboBox7.TabIndex = 31
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.KryptonButton2)
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox105)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox104)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox99)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox97)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox58)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox51)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox29)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox28)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox26)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox25)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox24)
        Me.GroupBox7.Controls.Add(Me.kryptoncheckbox23)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox7.Location = New System.Drawing.Point(9, 29)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(527, 348)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "       Internet Booster Settings"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton2.Location = New System.Drawing.Point(302, 311)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(207, 26)
        Me.KryptonButton2.TabIndex = 42
        Me.KryptonButton2.Text = "Apply Internet Booster Tweaks"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = "Apply Internet Booster Tweaks"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(10, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 41
        Me.PictureBox8.TabStop = False
        '
        'kryptoncheckbox105
        '
        Me.kryptoncheckbox105.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox105.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox105.Location = New System.Drawing.Point(19, 315)
        Me.kryptoncheckbox105.Name = "kryptoncheckbox105"
        Me.kryptoncheckbox105.Size = New System.Drawing.Size(189, 19)
        Me.kryptoncheckbox105.TabIndex = 40
        Me.kryptoncheckbox105.Text = "Optimize Host Resolution Priority "
        Me.kryptoncheckbox105.Values.ExtraText = ""
        Me.kryptoncheckbox105.Values.Image = Nothing
        Me.kryptoncheckbox105.Values.Text = "Optimize Host Resolution Priority "
        '
        'kryptoncheckbox104
        '
        Me.kryptoncheckbox104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox104.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox104.Location = New System.Drawing.Point(19, 289)
        Me.kryptoncheckbox104.Name = "kryptoncheckbox104"
        Me.kryptoncheckbox104.Size = New System.Drawing.Size(164, 19)
        Me.kryptoncheckbox104.TabIndex = 39
        Me.kryptoncheckbox104.Text = "Optimize DNS Error Caching"
        Me.kryptoncheckbox104.Values.ExtraText = ""
        Me.kryptoncheckbox104.Values.Image = Nothing
        Me.kryptoncheckbox104.Values.Text = "Optimize DNS Error Caching"
        '
        'kryptoncheckbox99
        '
        Me.kryptoncheckbox99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox99.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox99.Location = New System.Drawing.Point(19, 264)
        Me.kryptoncheckbox99.Name = "kryptoncheckbox99"
        Me.kryptoncheckbox99.Size = New System.Drawing.Size(148, 19)
        Me.kryptoncheckbox99.TabIndex = 36
        Me.kryptoncheckbox99.Text = "Optimize Trasmit Worker"
        Me.kryptoncheckbox99.Values.ExtraText = ""
        Me.kryptoncheckbox99.Values.Image = Nothing
        Me.kryptoncheckbox99.Values.Text = "Optimize Trasmit Worker"
        '
        'kryptoncheckbox97
        '
        Me.kryptoncheckbox97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox97.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox97.Location = New System.Drawing.Point(19, 239)
        Me.kryptoncheckbox97.Name = "kryptoncheckbox97"
        Me.kryptoncheckbox97.Size = New System.Drawing.Size(129, 19)
        Me.kryptoncheckbox97.TabIndex = 35
        Me.kryptoncheckbox97.Text = "Optimize Buffer Sizes"
        Me.kryptoncheckbox97.Values.ExtraText = ""
        Me.kryptoncheckbox97.Values.Image = Nothing
        Me.kryptoncheckbox97.Values.Text = "Optimize Buffer Sizes"
        '
        'kryptoncheckbox58
        '
        Me.kryptoncheckbox58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox58.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox58.Location = New System.Drawing.Point(19, 213)
        Me.kryptoncheckbox58.Name = "kryptoncheckbox58"
        Me.kryptoncheckbox58.Size = New System.Drawing.Size(151, 19)
        Me.kryptoncheckbox58.TabIndex = 34
        Me.kryptoncheckbox58.Text = "Optimize Keep Alive Time"
        Me.kryptoncheckbox58.Values.ExtraText = ""
        Me.kryptoncheckbox58.Values.Image = Nothing
        Me.kryptoncheckbox58.Values.Text = "Optimize Keep Alive Time"
        '
        'kryptoncheckbox51
        '
        Me.kryptoncheckbox51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox51.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox51.Location = New System.Drawing.Point(19, 112)
        Me.kryptoncheckbox51.Name = "kryptoncheckbox51"
        Me.kryptoncheckbox51.Size = New System.Drawing.Size(193, 19)
        Me.kryptoncheckbox51.TabIndex = 33
        Me.kryptoncheckbox51.Text = "Disable MTU Black Hole Detection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.kryptoncheckbox51.Values.ExtraText = ""
        Me.kryptoncheckbox51.Values.Image = Nothing
        Me.kryptoncheckbox51.Values.Text = "Disable MTU Black Hole Detection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(150, 34)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox9.Size = New System.Drawing.Size(62, 20)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.Text = "0"
        '
        'kryptoncheckbox29
        '
        Me.kryptoncheckbox29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox29.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox29.Location = New System.Drawing.Point(19, 187)
        Me.kryptoncheckbox29.Name = "kryptoncheckbox29"
        Me.kryptoncheckbox29.Size = New System.Drawing.Size(208, 19)
        Me.kryptoncheckbox29.TabIndex = 5
        Me.kryptoncheckbox29.Text = "Network Adapter Onboard Processor"
        Me.kryptoncheckbox29.Values.ExtraText = ""
        Me.kryptoncheckbox29.Values.Image = Nothing
        Me.kryptoncheckbox29.Values.Text = "Network Adapter Onboard Processor"
        '
        'kryptoncheckbox28
        '
        Me.kryptoncheckbox28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox28.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox28.Location = New System.Drawing.Point(19, 162)
        Me.kryptoncheckbox28.Name = "kryptoncheckbox28"
        Me.kryptoncheckbox28.Size = New System.Drawing.Size(172, 19)
        Me.kryptoncheckbox28.TabIndex = 4
        Me.kryptoncheckbox28.Text = "Optimize Max Duplicate ACKs"
        Me.kryptoncheckbox28.Values.ExtraText = ""
        Me.kryptoncheckbox28.Values.Image = Nothing
        Me.kryptoncheckbox28.Values.Text = "Optimize Max Duplicate ACKs"
        '
        'kryptoncheckbox26
        '
        Me.kryptoncheckbox26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox26.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox26.Location = New System.Drawing.Point(19, 137)
        Me.kryptoncheckbox26.Name = "kryptoncheckbox26"
        Me.kryptoncheckbox26.Size = New System.Drawing.Size(199, 19)
        Me.kryptoncheckbox26.TabIndex = 3
        Me.kryptoncheckbox26.Text = "Enable Selective Acknowledgement"
        Me.kryptoncheckbox26.Values.ExtraText = ""
        Me.kryptoncheckbox26.Values.Image = Nothing
        Me.kryptoncheckbox26.Values.Text = "Enable Selective Acknowledgement"
        '
        'kryptoncheckbox25
        '
        Me.kryptoncheckbox25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox25.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox25.Location = New System.Drawing.Point(19, 86)
        Me.kryptoncheckbox25.Name = "kryptoncheckbox25"
        Me.kryptoncheckbox25.Size = New System.Drawing.Size(162, 19)
        Me.kryptoncheckbox25.TabIndex = 2
        Me.kryptoncheckbox25.Text = "Enable MTU Auto Discovery"
        Me.kryptoncheckbox25.Values.ExtraText = ""
        Me.kryptoncheckbox25.Values.Image = Nothing
        Me.kryptoncheckbox25.Values.Text = "Enable MTU Auto Discovery"
        '
        'kryptoncheckbox24
        '
        Me.kryptoncheckbox24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox24.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox24.Location = New System.Drawing.Point(19, 60)
        Me.kryptoncheckbox24.Name = "kryptoncheckbox24"
        Me.kryptoncheckbox24.Size = New System.Drawing.Size(199, 19)
        Me.kryptoncheckbox24.TabIndex = 1
        Me.kryptoncheckbox24.Text = "Large TCP Window (RWIN) Support"
        Me.kryptoncheckbox24.Values.ExtraText = ""
        Me.kryptoncheckbox24.Values.Image = Nothing
        Me.kryptoncheckbox24.Values.Text = "Large TCP Window (RWIN) Support"
        '
        'kryptoncheckbox23
        '
        Me.kryptoncheckbox23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox23.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox23.Location = New System.Drawing.Point(19, 34)
        Me.kryptoncheckbox23.Name = "kryptoncheckbox23"
        Me.kryptoncheckbox23.Size = New System.Drawing.Size(109, 19)
        Me.kryptoncheckbox23.TabIndex = 0
        Me.kryptoncheckbox23.Text = "TCP Window Size"
        Me.kryptoncheckbox23.Values.ExtraText = ""
        Me.kryptoncheckbox23.Values.Image = Nothing
        Me.kryptoncheckbox23.Values.Text = "TCP Window Size"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox31.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox106)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox57)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox54)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox67)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox70)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox69)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox68)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox64)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox66)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox65)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox63)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox62)
        Me.GroupBox31.Controls.Add(Me.kryptoncheckbox61)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox31.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(542, 386)
        Me.GroupBox31.TabIndex = 1
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "       Windows Media Player Tweaks"
        '
        'kryptoncheckbox106
        '
        Me.kryptoncheckbox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox106.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox106.Location = New System.Drawing.Point(21, 34)
        Me.kryptoncheckbox106.Name = "kryptoncheckbox106"
        Me.kryptoncheckbox106.Size = New System.Drawing.Size(149, 19)
        Me.kryptoncheckbox106.TabIndex = 12
        Me.kryptoncheckbox106.Text = "Speed Up Avi Media Files"
        Me.kryptoncheckbox106.Values.ExtraText = ""
        Me.kryptoncheckbox106.Values.Image = Nothing
        Me.kryptoncheckbox106.Values.Text = "Speed Up Avi Media Files"
        '
        'kryptoncheckbox57
        '
        Me.kryptoncheckbox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox57.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox57.Location = New System.Drawing.Point(22, 239)
        Me.kryptoncheckbox57.Name = "kryptoncheckbox57"
        Me.kryptoncheckbox57.Size = New System.Drawing.Size(149, 19)
        Me.kryptoncheckbox57.TabIndex = 11
        Me.kryptoncheckbox57.Text = "Enable DVD Functionality"
        Me.kryptoncheckbox57.Values.ExtraText = ""
        Me.kryptoncheckbox57.Values.Image = Nothing
        Me.kryptoncheckbox57.Values.Text = "Enable DVD Functionality"
        '
        'kryptoncheckbox54
        '
        Me.kryptoncheckbox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox54.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox54.Location = New System.Drawing.Point(22, 265)
        Me.kryptoncheckbox54.Name = "kryptoncheckbox54"
        Me.kryptoncheckbox54.Size = New System.Drawing.Size(210, 19)
        Me.kryptoncheckbox54.TabIndex = 0
        Me.kryptoncheckbox54.Text = "Disable Automatic Licence Acqusition " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.kryptoncheckbox54.Values.ExtraText = ""
        Me.kryptoncheckbox54.Values.Image = Nothing
        Me.kryptoncheckbox54.Values.Text = "Disable Automatic Licence Acqusition " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'kryptoncheckbox67
        '
        Me.kryptoncheckbox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox67.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox67.Location = New System.Drawing.Point(22, 317)
        Me.kryptoncheckbox67.Name = "kryptoncheckbox67"
        Me.kryptoncheckbox67.Size = New System.Drawing.Size(203, 19)
        Me.kryptoncheckbox67.TabIndex = 7
        Me.kryptoncheckbox67.Text = "Disable Automatic Codec Download"
        Me.kryptoncheckbox67.Values.ExtraText = ""
        Me.kryptoncheckbox67.Values.Image = Nothing
        Me.kryptoncheckbox67.Values.Text = "Disable Automatic Codec Download"
        '
        'kryptoncheckbox70
        '
        Me.kryptoncheckbox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox70.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox70.Location = New System.Drawing.Point(22, 84)
        Me.kryptoncheckbox70.Name = "kryptoncheckbox70"
        Me.kryptoncheckbox70.Size = New System.Drawing.Size(170, 19)
        Me.kryptoncheckbox70.TabIndex = 10
        Me.kryptoncheckbox70.Text = "Disable Add Media To Library"
        Me.kryptoncheckbox70.Values.ExtraText = ""
        Me.kryptoncheckbox70.Values.Image = Nothing
        Me.kryptoncheckbox70.Values.Text = "Disable Add Media To Library"
        '
        'kryptoncheckbox69
        '
        Me.kryptoncheckbox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox69.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox69.Location = New System.Drawing.Point(22, 291)
        Me.kryptoncheckbox69.Name = "kryptoncheckbox69"
        Me.kryptoncheckbox69.Size = New System.Drawing.Size(206, 19)
        Me.kryptoncheckbox69.TabIndex = 9
        Me.kryptoncheckbox69.Text = "Don't Send Information To Microsoft"
        Me.kryptoncheckbox69.Values.ExtraText = ""
        Me.kryptoncheckbox69.Values.Image = Nothing
        Me.kryptoncheckbox69.Values.Text = "Don't Send Information To Microsoft"
        '
        'kryptoncheckbox68
        '
        Me.kryptoncheckbox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox68.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox68.Location = New System.Drawing.Point(22, 186)
        Me.kryptoncheckbox68.Name = "kryptoncheckbox68"
        Me.kryptoncheckbox68.Size = New System.Drawing.Size(87, 19)
        Me.kryptoncheckbox68.TabIndex = 8
        Me.kryptoncheckbox68.Text = "Disable DRM"
        Me.kryptoncheckbox68.Values.ExtraText = ""
        Me.kryptoncheckbox68.Values.Image = Nothing
        Me.kryptoncheckbox68.Values.Text = "Disable DRM"
        '
        'kryptoncheckbox64
        '
        Me.kryptoncheckbox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox64.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox64.Location = New System.Drawing.Point(22, 343)
        Me.kryptoncheckbox64.Name = "kryptoncheckbox64"
        Me.kryptoncheckbox64.Size = New System.Drawing.Size(231, 19)
        Me.kryptoncheckbox64.TabIndex = 4
        Me.kryptoncheckbox64.Text = "Don't Save Data In Most Recend Used File"
        Me.kryptoncheckbox64.Values.ExtraText = ""
        Me.kryptoncheckbox64.Values.Image = Nothing
        Me.kryptoncheckbox64.Values.Text = "Don't Save Data In Most Recend Used File"
        '
        'kryptoncheckbox66
        '
        Me.kryptoncheckbox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox66.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox66.Location = New System.Drawing.Point(22, 135)
        Me.kryptoncheckbox66.Name = "kryptoncheckbox66"
        Me.kryptoncheckbox66.Size = New System.Drawing.Size(121, 19)
        Me.kryptoncheckbox66.TabIndex = 6
        Me.kryptoncheckbox66.Text = "Disable Recent Files"
        Me.kryptoncheckbox66.Values.ExtraText = ""
        Me.kryptoncheckbox66.Values.Image = Nothing
        Me.kryptoncheckbox66.Values.Text = "Disable Recent Files"
        '
        'kryptoncheckbox65
        '
        Me.kryptoncheckbox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox65.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox65.Location = New System.Drawing.Point(22, 59)
        Me.kryptoncheckbox65.Name = "kryptoncheckbox65"
        Me.kryptoncheckbox65.Size = New System.Drawing.Size(158, 19)
        Me.kryptoncheckbox65.TabIndex = 5
        Me.kryptoncheckbox65.Text = "Disable Automatic Updates"
        Me.kryptoncheckbox65.Values.ExtraText = ""
        Me.kryptoncheckbox65.Values.Image = Nothing
        Me.kryptoncheckbox65.Values.Text = "Disable Automatic Updates"
        '
        'kryptoncheckbox63
        '
        Me.kryptoncheckbox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox63.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox63.Location = New System.Drawing.Point(22, 161)
        Me.kryptoncheckbox63.Name = "kryptoncheckbox63"
        Me.kryptoncheckbox63.Size = New System.Drawing.Size(150, 19)
        Me.kryptoncheckbox63.TabIndex = 3
        Me.kryptoncheckbox63.Text = "Rip Music In .mp3 Format"
        Me.kryptoncheckbox63.Values.ExtraText = ""
        Me.kryptoncheckbox63.Values.Image = Nothing
        Me.kryptoncheckbox63.Values.Text = "Rip Music In .mp3 Format"
        '
        'kryptoncheckbox62
        '
        Me.kryptoncheckbox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox62.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox62.Location = New System.Drawing.Point(22, 213)
        Me.kryptoncheckbox62.Name = "kryptoncheckbox62"
        Me.kryptoncheckbox62.Size = New System.Drawing.Size(156, 19)
        Me.kryptoncheckbox62.TabIndex = 2
        Me.kryptoncheckbox62.Text = "Don't Start In Media Guide"
        Me.kryptoncheckbox62.Values.ExtraText = ""
        Me.kryptoncheckbox62.Values.Image = Nothing
        Me.kryptoncheckbox62.Values.Text = "Don't Start In Media Guide"
        '
        'kryptoncheckbox61
        '
        Me.kryptoncheckbox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox61.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox61.Location = New System.Drawing.Point(22, 109)
        Me.kryptoncheckbox61.Name = "kryptoncheckbox61"
        Me.kryptoncheckbox61.Size = New System.Drawing.Size(156, 19)
        Me.kryptoncheckbox61.TabIndex = 1
        Me.kryptoncheckbox61.Text = "Disable Metadata Retrieval"
        Me.kryptoncheckbox61.Values.ExtraText = ""
        Me.kryptoncheckbox61.Values.Image = Nothing
        Me.kryptoncheckbox61.Values.Text = "Disable Metadata Retrieval"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox9)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox3)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox5)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox4)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox30)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox21)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox20)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox18)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox19)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox10)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox31)
        Me.GroupBox2.Controls.Add(Me.kryptoncheckbox6)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox2.Location = New System.Drawing.Point(7, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(533, 361)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Disk - Memory Tweaks"
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.DropDownWidth = 65
        Me.ComboBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Application Launch", "Boot", "Application Launch & Boot"})
        Me.ComboBox8.Location = New System.Drawing.Point(169, 212)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(184, 24)
        Me.ComboBox8.TabIndex = 42
        '
        'kryptoncheckbox9
        '
        Me.kryptoncheckbox9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox9.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox9.Location = New System.Drawing.Point(19, 241)
        Me.kryptoncheckbox9.Name = "kryptoncheckbox9"
        Me.kryptoncheckbox9.Size = New System.Drawing.Size(290, 19)
        Me.kryptoncheckbox9.TabIndex = 37
        Me.kryptoncheckbox9.Text = "Open 16-bit Applications In Separated Memory space"
        Me.kryptoncheckbox9.Values.ExtraText = ""
        Me.kryptoncheckbox9.Values.Image = Nothing
        Me.kryptoncheckbox9.Values.Text = "Open 16-bit Applications In Separated Memory space"
        '
        'kryptoncheckbox3
        '
        Me.kryptoncheckbox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox3.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox3.Location = New System.Drawing.Point(20, 215)
        Me.kryptoncheckbox3.Name = "kryptoncheckbox3"
        Me.kryptoncheckbox3.Size = New System.Drawing.Size(134, 19)
        Me.kryptoncheckbox3.TabIndex = 34
        Me.kryptoncheckbox3.Text = "Optimize Prefetch For:"
        Me.kryptoncheckbox3.Values.ExtraText = ""
        Me.kryptoncheckbox3.Values.Image = Nothing
        Me.kryptoncheckbox3.Values.Text = "Optimize Prefetch For:"
        '
        'kryptoncheckbox5
        '
        Me.kryptoncheckbox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox5.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox5.Location = New System.Drawing.Point(20, 163)
        Me.kryptoncheckbox5.Name = "kryptoncheckbox5"
        Me.kryptoncheckbox5.Size = New System.Drawing.Size(147, 19)
        Me.kryptoncheckbox5.TabIndex = 36
        Me.kryptoncheckbox5.Text = "Disable Executive Paging"
        Me.kryptoncheckbox5.Values.ExtraText = ""
        Me.kryptoncheckbox5.Values.Image = Nothing
        Me.kryptoncheckbox5.Values.Text = "Disable Executive Paging"
        '
        'kryptoncheckbox4
        '
        Me.kryptoncheckbox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox4.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox4.Location = New System.Drawing.Point(20, 189)
        Me.kryptoncheckbox4.Name = "kryptoncheckbox4"
        Me.kryptoncheckbox4.Size = New System.Drawing.Size(228, 19)
        Me.kryptoncheckbox4.TabIndex = 35
        Me.kryptoncheckbox4.Text = "Auto Unload Unused DLLs From Memory"
        Me.kryptoncheckbox4.Values.ExtraText = ""
        Me.kryptoncheckbox4.Values.Image = Nothing
        Me.kryptoncheckbox4.Values.Text = "Auto Unload Unused DLLs From Memory"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(249, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 19)
        Me.Label53.TabIndex = 31
        Me.Label53.Text = "MB"
        Me.Label53.Values.ExtraText = ""
        Me.Label53.Values.Image = Nothing
        Me.Label53.Values.Text = "MB"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(185, 29)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(62, 24)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = "0"
        '
        'kryptoncheckbox30
        '
        Me.kryptoncheckbox30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox30.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox30.Location = New System.Drawing.Point(19, 319)
        Me.kryptoncheckbox30.Name = "kryptoncheckbox30"
        Me.kryptoncheckbox30.Size = New System.Drawing.Size(93, 19)
        Me.kryptoncheckbox30.TabIndex = 31
        Me.kryptoncheckbox30.Text = "Optimize MFT"
        Me.kryptoncheckbox30.Values.ExtraText = ""
        Me.kryptoncheckbox30.Values.Image = Nothing
        Me.kryptoncheckbox30.Values.Text = "Optimize MFT"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"1 - 12.5% of the volume", "2 - 25% of the volume", "3 - 37.5% of the volume", "4 - 50% of the volume"})
        Me.ComboBox6.Location = New System.Drawing.Point(130, 317)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(326, 24)
        Me.ComboBox6.TabIndex = 33
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.DropDownWidth = 65
        Me.ComboBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"64", "128", "256", "512", "1024", "2048"})
        Me.ComboBox5.Location = New System.Drawing.Point(288, 60)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(70, 24)
        Me.ComboBox5.TabIndex = 32
        '
        'kryptoncheckbox21
        '
        Me.kryptoncheckbox21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox21.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox21.Location = New System.Drawing.Point(19, 293)
        Me.kryptoncheckbox21.Name = "kryptoncheckbox21"
        Me.kryptoncheckbox21.Size = New System.Drawing.Size(204, 19)
        Me.kryptoncheckbox21.TabIndex = 22
        Me.kryptoncheckbox21.Text = "Cmos/Real Time Clock Priority Boost"
        Me.kryptoncheckbox21.Values.ExtraText = ""
        Me.kryptoncheckbox21.Values.Image = Nothing
        Me.kryptoncheckbox21.Values.Text = "Cmos/Real Time Clock Priority Boost"
        '
        'kryptoncheckbox20
        '
        Me.kryptoncheckbox20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox20.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox20.Location = New System.Drawing.Point(20, 111)
        Me.kryptoncheckbox20.Name = "kryptoncheckbox20"
        Me.kryptoncheckbox20.Size = New System.Drawing.Size(186, 19)
        Me.kryptoncheckbox20.TabIndex = 21
        Me.kryptoncheckbox20.Text = "Disable NTFS Last Access Update"
        Me.kryptoncheckbox20.Values.ExtraText = ""
        Me.kryptoncheckbox20.Values.Image = Nothing
        Me.kryptoncheckbox20.Values.Text = "Disable NTFS Last Access Update"
        '
        'kryptoncheckbox18
        '
        Me.kryptoncheckbox18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox18.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox18.Location = New System.Drawing.Point(19, 267)
        Me.kryptoncheckbox18.Name = "kryptoncheckbox18"
        Me.kryptoncheckbox18.Size = New System.Drawing.Size(299, 19)
        Me.kryptoncheckbox18.TabIndex = 19
        Me.kryptoncheckbox18.Text = "Enable Ultra DMA Support (UDMA66) For Intel Chipsets"
        Me.kryptoncheckbox18.Values.ExtraText = ""
        Me.kryptoncheckbox18.Values.Image = Nothing
        Me.kryptoncheckbox18.Values.Text = "Enable Ultra DMA Support (UDMA66) For Intel Chipsets"
        '
        'kryptoncheckbox19
        '
        Me.kryptoncheckbox19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox19.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox19.Location = New System.Drawing.Point(20, 137)
        Me.kryptoncheckbox19.Name = "kryptoncheckbox19"
        Me.kryptoncheckbox19.Size = New System.Drawing.Size(171, 19)
        Me.kryptoncheckbox19.TabIndex = 20
        Me.kryptoncheckbox19.Text = "Disable 8.3 Filename Creation"
        Me.kryptoncheckbox19.Values.ExtraText = ""
        Me.kryptoncheckbox19.Values.Image = Nothing
        Me.kryptoncheckbox19.Values.Text = "Disable 8.3 Filename Creation"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"4096", "16384", "65536", "262144", "393216", "0 (default)"})
        Me.ComboBox2.Location = New System.Drawing.Point(288, 29)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.[No]
        Me.ComboBox2.Size = New System.Drawing.Size(166, 24)
        Me.ComboBox2.TabIndex = 30
        '
        'kryptoncheckbox10
        '
        Me.kryptoncheckbox10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox10.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox10.Location = New System.Drawing.Point(20, 33)
        Me.kryptoncheckbox10.Name = "kryptoncheckbox10"
    End Sub

End Class
End Namespace
