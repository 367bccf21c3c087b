Imports ComponentFactory.Krypton.Toolkit
Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.kryptoncheckbox10.Size = New System.Drawing.Size(143, 19)
        Me.kryptoncheckbox10.TabIndex = 9
        Me.kryptoncheckbox10.Text = "Optimize I/O Page Limit"
        Me.kryptoncheckbox10.Values.ExtraText = ""
        Me.kryptoncheckbox10.Values.Image = Nothing
        Me.kryptoncheckbox10.Values.Text = "Optimize I/O Page Limit"
        Me.kryptoncheckbox31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox31.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox31.Location = New System.Drawing.Point(20, 59)
        Me.kryptoncheckbox31.Name = "kryptoncheckbox31"
        Me.kryptoncheckbox31.Size = New System.Drawing.Size(225, 19)
        Me.kryptoncheckbox31.TabIndex = 27
        Me.kryptoncheckbox31.Text = "Optimize Contiguous File Allocation Size"
        Me.kryptoncheckbox31.Values.ExtraText = ""
        Me.kryptoncheckbox31.Values.Image = Nothing
        Me.kryptoncheckbox31.Values.Text = "Optimize Contiguous File Allocation Size"
        Me.kryptoncheckbox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox6.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox6.Location = New System.Drawing.Point(20, 85)
        Me.kryptoncheckbox6.Name = "kryptoncheckbox6"
        Me.kryptoncheckbox6.Size = New System.Drawing.Size(150, 19)
        Me.kryptoncheckbox6.TabIndex = 14
        Me.kryptoncheckbox6.Text = "Enable 48bit LBA Support"
        Me.kryptoncheckbox6.Values.ExtraText = ""
        Me.kryptoncheckbox6.Values.Image = Nothing
        Me.kryptoncheckbox6.Values.Text = "Enable 48bit LBA Support"
        Me.GroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.TextBox4)
        Me.GroupBox15.Controls.Add(Me.TextBox3)
        Me.GroupBox15.Controls.Add(Me.ComboBox3)
        Me.GroupBox15.Controls.Add(Me.ComboBox4)
        Me.GroupBox15.Controls.Add(Me.Label22)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox15.Location = New System.Drawing.Point(7, 329)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(533, 114)
        Me.GroupBox15.TabIndex = 45
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "DVD\CD ROM Tweaks"
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(189, 60)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(59, 24)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "0"
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(190, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(59, 24)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Text = "0"
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Windows Default", "4096", "8192", "16384", "32768"})
        Me.ComboBox3.Location = New System.Drawing.Point(263, 29)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(199, 24)
        Me.ComboBox3.TabIndex = 24
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Windows Default", "16384", "32768", "65535"})
        Me.ComboBox4.Location = New System.Drawing.Point(263, 59)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(199, 24)
        Me.ComboBox4.TabIndex = 25
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(15, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 19)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "CD\DVD ROM Cache Size"
        Me.Label22.Values.ExtraText = ""
        Me.Label22.Values.Image = Nothing
        Me.Label22.Values.Text = "CD\DVD ROM Cache Size"
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(15, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(147, 19)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "CD\DVD ROM Prefetch Size"
        Me.Label20.Values.ExtraText = ""
        Me.Label20.Values.Image = Nothing
        Me.Label20.Values.Text = "CD\DVD ROM Prefetch Size"
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.kryptoncheckbox17)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox4.Location = New System.Drawing.Point(7, 74)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(533, 244)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Cpu Tweaks"
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(220, 36)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 19)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "KB"
        Me.Label31.Values.ExtraText = ""
        Me.Label31.Values.Image = Nothing
        Me.Label31.Values.Text = "KB"
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton10)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton3)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton2)
        Me.GroupBox1.Controls.Add(Me.kryptonradiobutton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox1.Location = New System.Drawing.Point(10, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(502, 153)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Priority Tweak"
        Me.kryptonradiobutton10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton10.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton10.Location = New System.Drawing.Point(16, 84)
        Me.kryptonradiobutton10.Name = "kryptonradiobutton10"
        Me.kryptonradiobutton10.Size = New System.Drawing.Size(271, 19)
        Me.kryptonradiobutton10.TabIndex = 3
        Me.kryptonradiobutton10.Text = "Foreground Applications Will Be More Responsive"
        Me.kryptonradiobutton10.Values.ExtraText = ""
        Me.kryptonradiobutton10.Values.Image = Nothing
        Me.kryptonradiobutton10.Values.Text = "Foreground Applications Will Be More Responsive"
        Me.kryptonradiobutton3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton3.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton3.Location = New System.Drawing.Point(17, 112)
        Me.kryptonradiobutton3.Name = "kryptonradiobutton3"
        Me.kryptonradiobutton3.Size = New System.Drawing.Size(296, 19)
        Me.kryptonradiobutton3.TabIndex = 2
        Me.kryptonradiobutton3.Text = "Foreground Applications Have The Best Response Time"
        Me.kryptonradiobutton3.Values.ExtraText = ""
        Me.kryptonradiobutton3.Values.Image = Nothing
        Me.kryptonradiobutton3.Values.Text = "Foreground Applications Have The Best Response Time"
        Me.kryptonradiobutton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton2.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton2.Location = New System.Drawing.Point(17, 57)
        Me.kryptonradiobutton2.Name = "kryptonradiobutton2"
        Me.kryptonradiobutton2.Size = New System.Drawing.Size(272, 19)
        Me.kryptonradiobutton2.TabIndex = 1
        Me.kryptonradiobutton2.Text = "Background Applications Will Be More Responsive"
        Me.kryptonradiobutton2.Values.ExtraText = ""
        Me.kryptonradiobutton2.Values.Image = Nothing
        Me.kryptonradiobutton2.Values.Text = "Background Applications Will Be More Responsive"
        Me.kryptonradiobutton1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton1.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton1.Location = New System.Drawing.Point(17, 31)
        Me.kryptonradiobutton1.Name = "kryptonradiobutton1"
        Me.kryptonradiobutton1.Size = New System.Drawing.Size(375, 19)
        Me.kryptonradiobutton1.TabIndex = 0
        Me.kryptonradiobutton1.Text = "Foreground And Background Applications Will Have  The Same Priority"
        Me.kryptonradiobutton1.Values.ExtraText = ""
        Me.kryptonradiobutton1.Values.Image = Nothing
        Me.kryptonradiobutton1.Values.Text = "Foreground And Background Applications Will Have  The Same Priority"
        Me.kryptoncheckbox17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox17.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox17.Location = New System.Drawing.Point(19, 34)
        Me.kryptoncheckbox17.Name = "kryptoncheckbox17"
        Me.kryptoncheckbox17.Size = New System.Drawing.Size(117, 19)
        Me.kryptoncheckbox17.TabIndex = 17
        Me.kryptoncheckbox17.Text = "L2 Cache Optimize"
        Me.kryptoncheckbox17.Values.ExtraText = ""
        Me.kryptoncheckbox17.Values.Image = Nothing
        Me.kryptoncheckbox17.Values.Text = "L2 Cache Optimize"
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(156, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(62, 24)
        Me.TextBox2.TabIndex = 18
        Me.TextBox2.Text = "0"
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox1.DropDownHeight = 156
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 221
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"Preset 1 - 128 KB", "Preset 2 - 128 KB", "Preset 3 - 256 KB", "Preset 4 - 256 KB", "Preset 5 - 512 KB", "Preset 6 - 256 KB", "Preset 7 - 512 KB", "Preset 8 - 512 KB", "Preset 9 - 1024 KB", "Preset 10 - 2048 KB", "Preset 11 - 1024 KB", "Preset 12 - 2048 KB", "Preset 13 - 4096 KB", "Preset 14 - 2048 KB", "Preset 15 - 4096 KB", "Preset 16 - 2048 KB", "Preset 17 - 4096 KB", "Preset 18 - 4096 KB", "Preset 19 - 8192 KB", "Preset 20 - 8192 KB", "Preset 21 - 8192 KB", "Preset 22 - 512 KB", "Preset 23 - 1024 KB", "Preset 24 - 2048 KB", "Preset 25 - 2048 KB", "Preset 26 - 2048 KB", "Preset 27 - 64 KB", "Preset 28 - 256 KB", "Preset 29 - 256 KB", "Preset 30 - 512 KB", "Preset 31 - 256 KB", "Preset 32 - 1024 KB", "Preset 33 - 2048 KB", "Preset 34 - 1024 KB", "Preset 35 - 512 KB", "Preset 36 - 1024 KB", "Preset 37 - 2048 KB", "Preset 38 - 1024 KB", "Preset 39 - 2048 KB", "Preset 40 - 1024 KB"})
        Me.ComboBox1.Location = New System.Drawing.Point(259, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 24)
        Me.ComboBox1.TabIndex = 29
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPage10.Controls.Add(Me.PictureBox16)
        Me.TabPage10.Controls.Add(Me.GroupBox22)
        Me.TabPage10.Controls.Add(Me.GroupBox23)
        Me.TabPage10.Location = New System.Drawing.Point(4, 5)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(457, 336)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(19, 264)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.TabIndex = 24
        Me.PictureBox16.TabStop = False
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox22.Controls.Add(Me.Label43)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox22.Location = New System.Drawing.Point(9, 265)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(437, 54)
        Me.GroupBox22.TabIndex = 23
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "      Connections"
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(15, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(236, 19)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Max Internet Explorer Connections Per Server "
        Me.Label38.Values.ExtraText = ""
        Me.Label38.Values.Image = Nothing
        Me.Label38.Values.Text = "Max Internet Explorer Connections Per Server "
        Me.NumericUpDown13.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown13.Location = New System.Drawing.Point(249, 22)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown13.TabIndex = 12
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(325, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 19)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "entries"
        Me.Label43.Values.ExtraText = ""
        Me.Label43.Values.Image = Nothing
        Me.Label43.Values.Text = "entries"
        Me.GroupBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox23.Controls.Add(Me.PictureBox17)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox118)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox119)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox120)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox121)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox122)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox123)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox124)
        Me.GroupBox23.Controls.Add(Me.kryptoncheckbox125)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox23.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(437, 221)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "      Internet Explorer Tweaks"
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(10, -2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 24
        Me.PictureBox17.TabStop = False
        Me.kryptoncheckbox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox118.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox118.Location = New System.Drawing.Point(13, 194)
        Me.kryptoncheckbox118.Name = "kryptoncheckbox118"
        Me.kryptoncheckbox118.Size = New System.Drawing.Size(157, 19)
        Me.kryptoncheckbox118.TabIndex = 14
        Me.kryptoncheckbox118.Text = "Disable Automatic Delivery"
        Me.kryptoncheckbox118.Values.ExtraText = ""
        Me.kryptoncheckbox118.Values.Image = Nothing
        Me.kryptoncheckbox118.Values.Text = "Disable Automatic Delivery"
        Me.kryptoncheckbox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox119.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox119.Location = New System.Drawing.Point(13, 171)
        Me.kryptoncheckbox119.Name = "kryptoncheckbox119"
        Me.kryptoncheckbox119.Size = New System.Drawing.Size(101, 19)
        Me.kryptoncheckbox119.TabIndex = 13
        Me.kryptoncheckbox119.Text = "Show Menu Bar"
        Me.kryptoncheckbox119.Values.ExtraText = ""
        Me.kryptoncheckbox119.Values.Image = Nothing
        Me.kryptoncheckbox119.Values.Text = "Show Menu Bar"
        Me.kryptoncheckbox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox120.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox120.Location = New System.Drawing.Point(13, 148)
        Me.kryptoncheckbox120.Name = "kryptoncheckbox120"
        Me.kryptoncheckbox120.Size = New System.Drawing.Size(152, 19)
        Me.kryptoncheckbox120.TabIndex = 11
        Me.kryptoncheckbox120.Text = "Disable Password Caching"
        Me.kryptoncheckbox120.Values.ExtraText = ""
        Me.kryptoncheckbox120.Values.Image = Nothing
        Me.kryptoncheckbox120.Values.Text = "Disable Password Caching"
        Me.kryptoncheckbox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox121.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox121.Location = New System.Drawing.Point(13, 76)
        Me.kryptoncheckbox121.Name = "kryptoncheckbox121"
        Me.kryptoncheckbox121.Size = New System.Drawing.Size(142, 19)
        Me.kryptoncheckbox121.TabIndex = 10
        Me.kryptoncheckbox121.Text = "Disable Search Assistant"
        Me.kryptoncheckbox121.Values.ExtraText = ""
        Me.kryptoncheckbox121.Values.Image = Nothing
        Me.kryptoncheckbox121.Values.Text = "Disable Search Assistant"
        Me.kryptoncheckbox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox122.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox122.Location = New System.Drawing.Point(13, 100)
        Me.kryptoncheckbox122.Name = "kryptoncheckbox122"
        Me.kryptoncheckbox122.Size = New System.Drawing.Size(215, 19)
        Me.kryptoncheckbox122.TabIndex = 3
        Me.kryptoncheckbox122.Text = "Open PopUps New Pages In New Tabs"
        Me.kryptoncheckbox122.Values.ExtraText = ""
        Me.kryptoncheckbox122.Values.Image = Nothing
        Me.kryptoncheckbox122.Values.Text = "Open PopUps New Pages In New Tabs"
        Me.kryptoncheckbox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox123.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox123.Location = New System.Drawing.Point(13, 124)
        Me.kryptoncheckbox123.Name = "kryptoncheckbox123"
        Me.kryptoncheckbox123.Size = New System.Drawing.Size(176, 19)
        Me.kryptoncheckbox123.TabIndex = 4
        Me.kryptoncheckbox123.Text = "Delete Temporary Files On Exit"
        Me.kryptoncheckbox123.Values.ExtraText = ""
        Me.kryptoncheckbox123.Values.Image = Nothing
        Me.kryptoncheckbox123.Values.Text = "Delete Temporary Files On Exit"
        Me.kryptoncheckbox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox124.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox124.Location = New System.Drawing.Point(13, 51)
        Me.kryptoncheckbox124.Name = "kryptoncheckbox124"
        Me.kryptoncheckbox124.Size = New System.Drawing.Size(158, 19)
        Me.kryptoncheckbox124.TabIndex = 1
        Me.kryptoncheckbox124.Text = "Disable Scheduled Updates"
        Me.kryptoncheckbox124.Values.ExtraText = ""
        Me.kryptoncheckbox124.Values.Image = Nothing
        Me.kryptoncheckbox124.Values.Text = "Disable Scheduled Updates"
        Me.kryptoncheckbox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox125.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox125.Location = New System.Drawing.Point(13, 27)
        Me.kryptoncheckbox125.Name = "kryptoncheckbox125"
        Me.kryptoncheckbox125.Size = New System.Drawing.Size(158, 19)
        Me.kryptoncheckbox125.TabIndex = 0
        Me.kryptoncheckbox125.Text = "Disable Automatic Updates"
        Me.kryptoncheckbox125.Values.ExtraText = ""
        Me.kryptoncheckbox125.Values.Image = Nothing
        Me.kryptoncheckbox125.Values.Text = "Disable Automatic Updates"
        Me.GroupBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox26.Controls.Add(Me.KryptonButton3)
        Me.GroupBox26.Controls.Add(Me.PictureBox18)
        Me.GroupBox26.Controls.Add(Me.Label58)
        Me.GroupBox26.Controls.Add(Me.Label47)
        Me.GroupBox26.Controls.Add(Me.ComboBox9)
        Me.GroupBox26.Controls.Add(Me.Label46)
        Me.GroupBox26.Controls.Add(Me.Label45)
        Me.GroupBox26.Controls.Add(Me.Label44)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox26.Location = New System.Drawing.Point(7, 41)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(539, 348)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "       Mozilla Firefox Tweaks"
        Me.KryptonButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton3.Location = New System.Drawing.Point(221, 291)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(149, 26)
        Me.KryptonButton3.TabIndex = 36
        Me.KryptonButton3.Text = " Apply Tweaks"
        Me.KryptonButton3.Values.ExtraText = ""
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton3.Values.Text = " Apply Tweaks"
        Me.PictureBox18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(26, 103)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 35
        Me.PictureBox18.TabStop = False
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(52, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(237, 19)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Fast connection = DSL, Cable, T1, T3 or better"
        Me.Label58.Values.ExtraText = ""
        Me.Label58.Values.Image = Nothing
        Me.Label58.Values.Text = "Fast connection = DSL, Cable, T1, T3 or better"
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(52, 95)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(310, 19)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Fast computer = 1 Ghz Cpu or higher, 512MB Ram or higher"
        Me.Label47.Values.ExtraText = ""
        Me.Label47.Values.Image = Nothing
        Me.Label47.Values.Text = "Fast computer = 1 Ghz Cpu or higher, 512MB Ram or higher"
        Me.ComboBox9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(147, 176)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox9.Size = New System.Drawing.Size(341, 24)
        Me.ComboBox9.TabIndex = 31
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(20, 179)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(108, 19)
        Me.Label46.TabIndex = 27
        Me.Label46.Text = "Select optimization:"
        Me.Label46.Values.ExtraText = ""
        Me.Label46.Values.Image = Nothing
        Me.Label46.Values.Text = "Select optimization:"
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(11, 226)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(302, 19)
        Me.Label45.TabIndex = 26
        Me.Label45.Text = "Remember to close mozilla firefox before applying tweaks!"
        Me.Label45.Values.ExtraText = ""
        Me.Label45.Values.Image = Nothing
        Me.Label45.Values.Text = "Remember to close mozilla firefox before applying tweaks!"
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(22, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(427, 19)
        Me.Label44.TabIndex = 25
        Me.Label44.Text = "This section will help you optimize mozillia firefox, to run at maximum performanc" & _
        "e."
        Me.Label44.Values.ExtraText = ""
        Me.Label44.Values.Image = Nothing
        Me.Label44.Values.Text = "This section will help you optimize mozillia firefox, to run at maximum performanc" & _
        "e."
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(20, 39)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 24
        Me.PictureBox19.TabStop = False
        Me.KryptonHeaderGroup1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup1.AutoSize = True
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(8, 69)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(192, 290)
        Me.KryptonHeaderGroup1.TabIndex = 91
        Me.KryptonHeaderGroup1.Text = "Tweaks Section"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Tweaks Section"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel9)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel8)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel7)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel6)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel5)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel4)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel3)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonPanel2.Location = New System.Drawing.Point(-1, -2)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel2.Size = New System.Drawing.Size(190, 259)
        Me.KryptonPanel2.TabIndex = 9
        Me.KryptonLinkLabel9.Location = New System.Drawing.Point(14, 228)
        Me.KryptonLinkLabel9.Name = "KryptonLinkLabel9"
        Me.KryptonLinkLabel9.Size = New System.Drawing.Size(114, 19)
        Me.KryptonLinkLabel9.TabIndex = 8
        Me.KryptonLinkLabel9.Text = "One Click Tweaks"
        Me.KryptonLinkLabel9.Values.ExtraText = ""
        Me.KryptonLinkLabel9.Values.Image = CType(resources.GetObject("KryptonLinkLabel9.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel9.Values.Text = "One Click Tweaks"
        Me.KryptonLinkLabel8.Location = New System.Drawing.Point(14, 201)
        Me.KryptonLinkLabel8.Name = "KryptonLinkLabel8"
        Me.KryptonLinkLabel8.Size = New System.Drawing.Size(141, 19)
        Me.KryptonLinkLabel8.TabIndex = 7
        Me.KryptonLinkLabel8.Text = "Windows Media Player"
        Me.KryptonLinkLabel8.Values.ExtraText = ""
        Me.KryptonLinkLabel8.Values.Image = CType(resources.GetObject("KryptonLinkLabel8.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel8.Values.Text = "Windows Media Player"
        Me.KryptonLinkLabel7.Location = New System.Drawing.Point(14, 174)
        Me.KryptonLinkLabel7.Name = "KryptonLinkLabel7"
        Me.KryptonLinkLabel7.Size = New System.Drawing.Size(100, 19)
        Me.KryptonLinkLabel7.TabIndex = 6
        Me.KryptonLinkLabel7.Text = "Mozilla Firefox"
        Me.KryptonLinkLabel7.Values.ExtraText = ""
        Me.KryptonLinkLabel7.Values.Image = CType(resources.GetObject("KryptonLinkLabel7.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel7.Values.Text = "Mozilla Firefox"
        Me.KryptonLinkLabel6.Location = New System.Drawing.Point(13, 147)
        Me.KryptonLinkLabel6.Name = "KryptonLinkLabel6"
        Me.KryptonLinkLabel6.Size = New System.Drawing.Size(110, 19)
        Me.KryptonLinkLabel6.TabIndex = 5
        Me.KryptonLinkLabel6.Text = "Internet Explorer"
        Me.KryptonLinkLabel6.Values.ExtraText = ""
        Me.KryptonLinkLabel6.Values.Image = CType(resources.GetObject("KryptonLinkLabel6.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel6.Values.Text = "Internet Explorer"
        Me.KryptonLinkLabel5.Location = New System.Drawing.Point(14, 120)
        Me.KryptonLinkLabel5.Name = "KryptonLinkLabel5"
        Me.KryptonLinkLabel5.Size = New System.Drawing.Size(108, 19)
        Me.KryptonLinkLabel5.TabIndex = 4
        Me.KryptonLinkLabel5.Text = "Internet Booster"
        Me.KryptonLinkLabel5.Values.ExtraText = ""
        Me.KryptonLinkLabel5.Values.Image = CType(resources.GetObject("KryptonLinkLabel5.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel5.Values.Text = "Internet Booster"
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(14, 93)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(95, 19)
        Me.KryptonLinkLabel4.TabIndex = 3
        Me.KryptonLinkLabel4.Text = "Visual Tweaks"
        Me.KryptonLinkLabel4.Values.ExtraText = ""
        Me.KryptonLinkLabel4.Values.Image = CType(resources.GetObject("KryptonLinkLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel4.Values.Text = "Visual Tweaks"
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(14, 66)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(106, 19)
        Me.KryptonLinkLabel3.TabIndex = 2
        Me.KryptonLinkLabel3.Text = "Services Tweaks"
        Me.KryptonLinkLabel3.Values.ExtraText = ""
        Me.KryptonLinkLabel3.Values.Image = CType(resources.GetObject("KryptonLinkLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel3.Values.Text = "Services Tweaks"
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(14, 39)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(101, 19)
        Me.KryptonLinkLabel2.TabIndex = 1
        Me.KryptonLinkLabel2.Text = "System Tweaks"
    End Sub

End Class
End Namespace
