Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        'KryptonCheckBox128
        '
        Me.KryptonCheckBox128.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox128.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox128.Location = New System.Drawing.Point(20, 215)
        Me.KryptonCheckBox128.Name = "KryptonCheckBox128"
        Me.KryptonCheckBox128.Size = New System.Drawing.Size(253, 19)
        Me.KryptonCheckBox128.TabIndex = 23
        Me.KryptonCheckBox128.Text = "Show Detailed Information in Device Manager"
        Me.KryptonCheckBox128.Values.ExtraText = ""
        Me.KryptonCheckBox128.Values.Image = Nothing
        Me.KryptonCheckBox128.Values.Text = "Show Detailed Information in Device Manager"
        '
        'KryptonCheckBox127
        '
        Me.KryptonCheckBox127.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox127.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox127.Location = New System.Drawing.Point(20, 189)
        Me.KryptonCheckBox127.Name = "KryptonCheckBox127"
        Me.KryptonCheckBox127.Size = New System.Drawing.Size(243, 19)
        Me.KryptonCheckBox127.TabIndex = 22
        Me.KryptonCheckBox127.Text = "Show All Hidden Devices in Device Manager"
        Me.KryptonCheckBox127.Values.ExtraText = ""
        Me.KryptonCheckBox127.Values.Image = Nothing
        Me.KryptonCheckBox127.Values.Text = "Show All Hidden Devices in Device Manager"
        '
        'KryptonCheckBox126
        '
        Me.KryptonCheckBox126.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox126.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox126.Location = New System.Drawing.Point(20, 163)
        Me.KryptonCheckBox126.Name = "KryptonCheckBox126"
        Me.KryptonCheckBox126.Size = New System.Drawing.Size(159, 19)
        Me.KryptonCheckBox126.TabIndex = 21
        Me.KryptonCheckBox126.Text = "Automatic Window Refresh"
        Me.KryptonCheckBox126.Values.ExtraText = ""
        Me.KryptonCheckBox126.Values.Image = Nothing
        Me.KryptonCheckBox126.Values.Text = "Automatic Window Refresh"
        '
        'kryptoncheckbox117
        '
        Me.kryptoncheckbox117.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox117.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox117.Location = New System.Drawing.Point(20, 137)
        Me.kryptoncheckbox117.Name = "kryptoncheckbox117"
        Me.kryptoncheckbox117.Size = New System.Drawing.Size(136, 19)
        Me.kryptoncheckbox117.TabIndex = 20
        Me.kryptoncheckbox117.Text = "Turn Off WMI Logging"
        Me.kryptoncheckbox117.Values.ExtraText = ""
        Me.kryptoncheckbox117.Values.Image = Nothing
        Me.kryptoncheckbox117.Values.Text = "Turn Off WMI Logging"
        '
        'kryptoncheckbox113
        '
        Me.kryptoncheckbox113.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox113.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox113.Location = New System.Drawing.Point(20, 85)
        Me.kryptoncheckbox113.Name = "kryptoncheckbox113"
        Me.kryptoncheckbox113.Size = New System.Drawing.Size(258, 19)
        Me.kryptoncheckbox113.TabIndex = 19
        Me.kryptoncheckbox113.Text = "Launch Browser Windows in a Separate Process"
        Me.kryptoncheckbox113.Values.ExtraText = ""
        Me.kryptoncheckbox113.Values.Image = Nothing
        Me.kryptoncheckbox113.Values.Text = "Launch Browser Windows in a Separate Process"
        '
        'kryptoncheckbox114
        '
        Me.kryptoncheckbox114.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox114.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox114.Location = New System.Drawing.Point(20, 33)
        Me.kryptoncheckbox114.Name = "kryptoncheckbox114"
        Me.kryptoncheckbox114.Size = New System.Drawing.Size(250, 19)
        Me.kryptoncheckbox114.TabIndex = 18
        Me.kryptoncheckbox114.Text = "Launch Folder Windows in a Separate Process"
        Me.kryptoncheckbox114.Values.ExtraText = ""
        Me.kryptoncheckbox114.Values.Image = Nothing
        Me.kryptoncheckbox114.Values.Text = "Launch Folder Windows in a Separate Process"
        '
        'kryptoncheckbox115
        '
        Me.kryptoncheckbox115.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox115.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox115.Location = New System.Drawing.Point(20, 111)
        Me.kryptoncheckbox115.Name = "kryptoncheckbox115"
        Me.kryptoncheckbox115.Size = New System.Drawing.Size(170, 19)
        Me.kryptoncheckbox115.TabIndex = 17
        Me.kryptoncheckbox115.Text = "Disable The Thumbnail Cache"
        Me.kryptoncheckbox115.Values.ExtraText = ""
        Me.kryptoncheckbox115.Values.Image = Nothing
        Me.kryptoncheckbox115.Values.Text = "Disable The Thumbnail Cache"
        '
        'kryptoncheckbox116
        '
        Me.kryptoncheckbox116.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox116.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox116.Location = New System.Drawing.Point(20, 59)
        Me.kryptoncheckbox116.Name = "kryptoncheckbox116"
        Me.kryptoncheckbox116.Size = New System.Drawing.Size(260, 19)
        Me.kryptoncheckbox116.TabIndex = 13
        Me.kryptoncheckbox116.Text = "Launch Windows Desktop in a Separate Process"
        Me.kryptoncheckbox116.Values.ExtraText = ""
        Me.kryptoncheckbox116.Values.Image = Nothing
        Me.kryptoncheckbox116.Values.Text = "Launch Windows Desktop in a Separate Process"
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox108)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox60)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox103)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.TrackBar2)
        Me.GroupBox13.Controls.Add(Me.kryptoncheckbox101)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox13.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(536, 167)
        Me.GroupBox13.TabIndex = 66
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Startup Tweaks"
        '
        'kryptoncheckbox108
        '
        Me.kryptoncheckbox108.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox108.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox108.Location = New System.Drawing.Point(26, 78)
        Me.kryptoncheckbox108.Name = "kryptoncheckbox108"
        Me.kryptoncheckbox108.Size = New System.Drawing.Size(195, 19)
        Me.kryptoncheckbox108.TabIndex = 19
        Me.kryptoncheckbox108.Text = "Run startup scripts asynchronously"
        Me.kryptoncheckbox108.Values.ExtraText = ""
        Me.kryptoncheckbox108.Values.Image = Nothing
        Me.kryptoncheckbox108.Values.Text = "Run startup scripts asynchronously"
        '
        'kryptoncheckbox60
        '
        Me.kryptoncheckbox60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox60.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox60.Location = New System.Drawing.Point(26, 28)
        Me.kryptoncheckbox60.Name = "kryptoncheckbox60"
        Me.kryptoncheckbox60.Size = New System.Drawing.Size(167, 19)
        Me.kryptoncheckbox60.TabIndex = 18
        Me.kryptoncheckbox60.Text = "Enable Classic Login Window"
        Me.kryptoncheckbox60.Values.ExtraText = ""
        Me.kryptoncheckbox60.Values.Image = Nothing
        Me.kryptoncheckbox60.Values.Text = "Enable Classic Login Window"
        '
        'kryptoncheckbox103
        '
        Me.kryptoncheckbox103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox103.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox103.Location = New System.Drawing.Point(26, 119)
        Me.kryptoncheckbox103.Name = "kryptoncheckbox103"
        Me.kryptoncheckbox103.Size = New System.Drawing.Size(163, 19)
        Me.kryptoncheckbox103.TabIndex = 17
        Me.kryptoncheckbox103.Text = "Reduce Check Disk Time To:"
        Me.kryptoncheckbox103.Values.ExtraText = ""
        Me.kryptoncheckbox103.Values.Image = Nothing
        Me.kryptoncheckbox103.Values.Text = "Reduce Check Disk Time To:"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(486, 123)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(26, 19)
        Me.Label57.TabIndex = 16
        Me.Label57.Text = "sec"
        Me.Label57.Values.ExtraText = ""
        Me.Label57.Values.Image = Nothing
        Me.Label57.Values.Text = "sec"
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar2.Location = New System.Drawing.Point(216, 114)
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(267, 45)
        Me.TrackBar2.TabIndex = 15
        '
        'kryptoncheckbox101
        '
        Me.kryptoncheckbox101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox101.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox101.Location = New System.Drawing.Point(26, 53)
        Me.kryptoncheckbox101.Name = "kryptoncheckbox101"
        Me.kryptoncheckbox101.Size = New System.Drawing.Size(218, 19)
        Me.kryptoncheckbox101.TabIndex = 13
        Me.kryptoncheckbox101.Text = "Create Last Known Good Configuration"
        Me.kryptoncheckbox101.Values.ExtraText = ""
        Me.kryptoncheckbox101.Values.Image = Nothing
        Me.kryptoncheckbox101.Values.Text = "Create Last Known Good Configuration"
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.kryptoncheckbox7)
        Me.GroupBox14.Controls.Add(Me.kryptoncheckbox2)
        Me.GroupBox14.Controls.Add(Me.Label5)
        Me.GroupBox14.Controls.Add(Me.Label10)
        Me.GroupBox14.Controls.Add(Me.Label9)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox14.Controls.Add(Me.Label7)
        Me.GroupBox14.Controls.Add(Me.Label6)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox14.Location = New System.Drawing.Point(7, 255)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(537, 185)
        Me.GroupBox14.TabIndex = 40
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Shutdown Tweaks"
        '
        'kryptoncheckbox7
        '
        Me.kryptoncheckbox7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox7.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox7.Location = New System.Drawing.Point(27, 52)
        Me.kryptoncheckbox7.Name = "kryptoncheckbox7"
        Me.kryptoncheckbox7.Size = New System.Drawing.Size(159, 19)
        Me.kryptoncheckbox7.TabIndex = 89
        Me.kryptoncheckbox7.Text = "Clear Pagefile At Shutdown"
        Me.kryptoncheckbox7.Values.ExtraText = ""
        Me.kryptoncheckbox7.Values.Image = Nothing
        Me.kryptoncheckbox7.Values.Text = "Clear Pagefile At Shutdown"
        '
        'kryptoncheckbox2
        '
        Me.kryptoncheckbox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox2.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox2.Location = New System.Drawing.Point(27, 29)
        Me.kryptoncheckbox2.Name = "kryptoncheckbox2"
        Me.kryptoncheckbox2.Size = New System.Drawing.Size(96, 19)
        Me.kryptoncheckbox2.TabIndex = 88
        Me.kryptoncheckbox2.Text = "AutoEnd Tasks "
        Me.kryptoncheckbox2.Values.ExtraText = ""
        Me.kryptoncheckbox2.Values.Image = Nothing
        Me.kryptoncheckbox2.Values.Text = "AutoEnd Tasks "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(39, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 19)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Hung Application Timeout                        "
        Me.Label5.Values.ExtraText = ""
        Me.Label5.Values.Image = Nothing
        Me.Label5.Values.Text = "Hung Application Timeout                        "
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(356, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 19)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "msec"
        Me.Label10.Values.ExtraText = ""
        Me.Label10.Values.Image = Nothing
        Me.Label10.Values.Text = "msec"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(356, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 19)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "msec"
        Me.Label9.Values.ExtraText = ""
        Me.Label9.Values.Image = Nothing
        Me.Label9.Values.Text = "msec"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Location = New System.Drawing.Point(278, 144)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(72, 24)
        Me.NumericUpDown3.TabIndex = 8
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(39, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 19)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Wait To Kill Service Timeout                  "
        Me.Label8.Values.ExtraText = ""
        Me.Label8.Values.Image = Nothing
        Me.Label8.Values.Text = "Wait To Kill Service Timeout                  "
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Location = New System.Drawing.Point(278, 90)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 24)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(278, 116)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(72, 24)
        Me.NumericUpDown2.TabIndex = 6
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(356, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 19)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "msec"
        Me.Label7.Values.ExtraText = ""
        Me.Label7.Values.Image = Nothing
        Me.Label7.Values.Text = "msec"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(39, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(171, 19)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Wait To Kill Application Timeout             "
        Me.Label6.Values.ExtraText = ""
        Me.Label6.Values.Image = Nothing
        Me.Label6.Values.Text = "Wait To Kill Application Timeout             "
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.kryptonradiobutton5)
        Me.GroupBox6.Controls.Add(Me.kryptonradiobutton4)
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox6.Location = New System.Drawing.Point(7, 369)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(537, 59)
        Me.GroupBox6.TabIndex = 43
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Memory Usage"
        '
        'kryptonradiobutton5
        '
        Me.kryptonradiobutton5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton5.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton5.Location = New System.Drawing.Point(337, 26)
        Me.kryptonradiobutton5.Name = "kryptonradiobutton5"
        Me.kryptonradiobutton5.Size = New System.Drawing.Size(132, 19)
        Me.kryptonradiobutton5.TabIndex = 1
        Me.kryptonradiobutton5.Text = "Optimized For Servers"
        Me.kryptonradiobutton5.Values.ExtraText = ""
        Me.kryptonradiobutton5.Values.Image = Nothing
        Me.kryptonradiobutton5.Values.Text = "Optimized For Servers"
        '
        'kryptonradiobutton4
        '
        Me.kryptonradiobutton4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonradiobutton4.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton4.Location = New System.Drawing.Point(86, 26)
        Me.kryptonradiobutton4.Name = "kryptonradiobutton4"
        Me.kryptonradiobutton4.Size = New System.Drawing.Size(144, 19)
        Me.kryptonradiobutton4.TabIndex = 0
        Me.kryptonradiobutton4.Text = "Optimized For Programs"
        Me.kryptonradiobutton4.Values.ExtraText = ""
        Me.kryptonradiobutton4.Values.Image = Nothing
        Me.kryptonradiobutton4.Values.Text = "Optimized For Programs"
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.Label15)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox16.Controls.Add(Me.Label17)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox16.Controls.Add(Me.Label16)
        Me.GroupBox16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox16.Location = New System.Drawing.Point(6, 271)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(538, 89)
        Me.GroupBox16.TabIndex = 44
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Threads"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(23, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(181, 19)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Additional Critical Worker Threads "
        Me.Label14.Values.ExtraText = ""
        Me.Label14.Values.Image = Nothing
        Me.Label14.Values.Text = "Additional Critical Worker Threads "
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(23, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(187, 19)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Additional Delayed Worker Threads "
        Me.Label15.Values.ExtraText = ""
        Me.Label15.Values.Image = Nothing
        Me.Label15.Values.Text = "Additional Delayed Worker Threads "
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown6.Location = New System.Drawing.Point(272, 27)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(72, 24)
        Me.NumericUpDown6.TabIndex = 19
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(347, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 19)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "entries"
        Me.Label17.Values.ExtraText = ""
        Me.Label17.Values.Image = Nothing
        Me.Label17.Values.Text = "entries"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown7.Location = New System.Drawing.Point(272, 57)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(72, 24)
        Me.NumericUpDown7.TabIndex = 20
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(347, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 19)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "entries"
        Me.Label16.Values.ExtraText = ""
        Me.Label16.Values.Image = Nothing
        Me.Label16.Values.Text = "entries"
        '
        'GroupBox36
        '
        Me.GroupBox36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox98)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox22)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox46)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox45)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox16)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox12)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox15)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox8)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox14)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox11)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox13)
        Me.GroupBox36.Controls.Add(Me.kryptoncheckbox1)
        Me.GroupBox36.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox36.Location = New System.Drawing.Point(7, 81)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(537, 181)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Windows Tweaks"
        '
        'kryptoncheckbox98
        '
        Me.kryptoncheckbox98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox98.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox98.Location = New System.Drawing.Point(18, 151)
        Me.kryptoncheckbox98.Name = "kryptoncheckbox98"
        Me.kryptoncheckbox98.Size = New System.Drawing.Size(178, 19)
        Me.kryptoncheckbox98.TabIndex = 86
        Me.kryptoncheckbox98.Text = "Enable CD\DVD ROM Autoplay"
        Me.kryptoncheckbox98.Values.ExtraText = ""
        Me.kryptoncheckbox98.Values.Image = Nothing
        Me.kryptoncheckbox98.Values.Text = "Enable CD\DVD ROM Autoplay"
        '
        'kryptoncheckbox22
        '
        Me.kryptoncheckbox22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox22.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox22.Location = New System.Drawing.Point(317, 76)
        Me.kryptoncheckbox22.Name = "kryptoncheckbox22"
        Me.kryptoncheckbox22.Size = New System.Drawing.Size(120, 19)
        Me.kryptoncheckbox22.TabIndex = 24
        Me.kryptoncheckbox22.Text = "Enable Boot Defrag"
        Me.kryptoncheckbox22.Values.ExtraText = ""
        Me.kryptoncheckbox22.Values.Image = Nothing
        Me.kryptoncheckbox22.Values.Text = "Enable Boot Defrag"
        '
        'kryptoncheckbox46
        '
        Me.kryptoncheckbox46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox46.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox46.Location = New System.Drawing.Point(18, 76)
        Me.kryptoncheckbox46.Name = "kryptoncheckbox46"
        Me.kryptoncheckbox46.Size = New System.Drawing.Size(192, 19)
        Me.kryptoncheckbox46.TabIndex = 23
        Me.kryptoncheckbox46.Text = "Enable ClearType Font Smoothing"
        Me.kryptoncheckbox46.Values.ExtraText = ""
        Me.kryptoncheckbox46.Values.Image = Nothing
        Me.kryptoncheckbox46.Values.Text = "Enable ClearType Font Smoothing"
        '
        'kryptoncheckbox45
        '
        Me.kryptoncheckbox45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox45.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox45.Location = New System.Drawing.Point(317, 126)
        Me.kryptoncheckbox45.Name = "kryptoncheckbox45"
        Me.kryptoncheckbox45.Size = New System.Drawing.Size(135, 19)
        Me.kryptoncheckbox45.TabIndex = 22
        Me.kryptoncheckbox45.Text = "Activate The NumLock"
        Me.kryptoncheckbox45.Values.ExtraText = ""
        Me.kryptoncheckbox45.Values.Image = Nothing
        Me.kryptoncheckbox45.Values.Text = "Activate The NumLock"
        '
        'kryptoncheckbox16
        '
        Me.kryptoncheckbox16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox16.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox16.Location = New System.Drawing.Point(18, 51)
        Me.kryptoncheckbox16.Name = "kryptoncheckbox16"
        Me.kryptoncheckbox16.Size = New System.Drawing.Size(149, 19)
        Me.kryptoncheckbox16.TabIndex = 16
        Me.kryptoncheckbox16.Text = "Optimize HDD When Idle"
        Me.kryptoncheckbox16.Values.ExtraText = ""
        Me.kryptoncheckbox16.Values.Image = Nothing
        Me.kryptoncheckbox16.Values.Text = "Optimize HDD When Idle"
        '
        'kryptoncheckbox12
        '
        Me.kryptoncheckbox12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox12.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox12.Location = New System.Drawing.Point(317, 51)
        Me.kryptoncheckbox12.Name = "kryptoncheckbox12"
        Me.kryptoncheckbox12.Size = New System.Drawing.Size(128, 19)
        Me.kryptoncheckbox12.TabIndex = 21
        Me.kryptoncheckbox12.Text = "Enable Faster Reboot"
        Me.kryptoncheckbox12.Values.ExtraText = ""
        Me.kryptoncheckbox12.Values.Image = Nothing
        Me.kryptoncheckbox12.Values.Text = "Enable Faster Reboot"
        '
        'kryptoncheckbox15
        '
        Me.kryptoncheckbox15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox15.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox15.Location = New System.Drawing.Point(18, 101)
        Me.kryptoncheckbox15.Name = "kryptoncheckbox15"
        Me.kryptoncheckbox15.Size = New System.Drawing.Size(177, 19)
        Me.kryptoncheckbox15.TabIndex = 15
        Me.kryptoncheckbox15.Text = "Reboot Windows After A Crash"
        Me.kryptoncheckbox15.Values.ExtraText = ""
        Me.kryptoncheckbox15.Values.Image = Nothing
        Me.kryptoncheckbox15.Values.Text = "Reboot Windows After A Crash"
        '
        'kryptoncheckbox8
        '
        Me.kryptoncheckbox8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox8.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox8.Location = New System.Drawing.Point(18, 26)
        Me.kryptoncheckbox8.Name = "kryptoncheckbox8"
        Me.kryptoncheckbox8.Size = New System.Drawing.Size(115, 19)
        Me.kryptoncheckbox8.TabIndex = 19
        Me.kryptoncheckbox8.Text = "Boot Optimization"
        Me.kryptoncheckbox8.Values.ExtraText = ""
        Me.kryptoncheckbox8.Values.Image = Nothing
        Me.kryptoncheckbox8.Values.Text = "Boot Optimization"
        '
        'kryptoncheckbox14
        '
        Me.kryptoncheckbox14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox14.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox14.Location = New System.Drawing.Point(317, 26)
        Me.kryptoncheckbox14.Name = "kryptoncheckbox14"
        Me.kryptoncheckbox14.Size = New System.Drawing.Size(126, 19)
        Me.kryptoncheckbox14.TabIndex = 14
        Me.kryptoncheckbox14.Text = "Disable System Beep"
        Me.kryptoncheckbox14.Values.ExtraText = ""
        Me.kryptoncheckbox14.Values.Image = Nothing
        Me.kryptoncheckbox14.Values.Text = "Disable System Beep"
        '
        'kryptoncheckbox11
        '
        Me.kryptoncheckbox11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox11.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox11.Location = New System.Drawing.Point(317, 101)
        Me.kryptoncheckbox11.Name = "kryptoncheckbox11"
        Me.kryptoncheckbox11.Size = New System.Drawing.Size(123, 19)
        Me.kryptoncheckbox11.TabIndex = 18
        Me.kryptoncheckbox11.Text = "Disable Balloon Tips"
        Me.kryptoncheckbox11.Values.ExtraText = ""
        Me.kryptoncheckbox11.Values.Image = Nothing
        Me.kryptoncheckbox11.Values.Text = "Disable Balloon Tips"
        '
        'kryptoncheckbox13
        '
        Me.kryptoncheckbox13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox13.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox13.Location = New System.Drawing.Point(18, 126)
        Me.kryptoncheckbox13.Name = "kryptoncheckbox13"
        Me.kryptoncheckbox13.Size = New System.Drawing.Size(186, 19)
        Me.kryptoncheckbox13.TabIndex = 13
        Me.kryptoncheckbox13.Text = "Disable Low Disk Space Message"
        Me.kryptoncheckbox13.Values.ExtraText = ""
        Me.kryptoncheckbox13.Values.Image = Nothing
        Me.kryptoncheckbox13.Values.Text = "Disable Low Disk Space Message"
        '
        'kryptoncheckbox1
        '
        Me.kryptoncheckbox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox1.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox1.Location = New System.Drawing.Point(317, 151)
        Me.kryptoncheckbox1.Name = "kryptoncheckbox1"
        Me.kryptoncheckbox1.Size = New System.Drawing.Size(143, 19)
        Me.kryptoncheckbox1.TabIndex = 0
        Me.kryptoncheckbox1.Text = "RegDone Always Enable"
        Me.kryptoncheckbox1.Values.ExtraText = ""
        Me.kryptoncheckbox1.Values.Image = Nothing
        Me.kryptoncheckbox1.Values.Text = "RegDone Always Enable"
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox89)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox87)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox88)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox90)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox44)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox42)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox32)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox33)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox36)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox34)
        Me.GroupBox18.Controls.Add(Me.kryptoncheckbox39)
        Me.GroupBox18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox18.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(542, 343)
        Me.GroupBox18.TabIndex = 50
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Internet Services"
        '
        'kryptoncheckbox89
        '
        Me.kryptoncheckbox89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox89.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox89.Location = New System.Drawing.Point(18, 299)
        Me.kryptoncheckbox89.Name = "kryptoncheckbox89"
        Me.kryptoncheckbox89.Size = New System.Drawing.Size(257, 19)
        Me.kryptoncheckbox89.TabIndex = 61
        Me.kryptoncheckbox89.Text = "Disable Background Intelligent Transfer Service"
        Me.kryptoncheckbox89.Values.ExtraText = ""
        Me.kryptoncheckbox89.Values.Image = Nothing
        Me.kryptoncheckbox89.Values.Text = "Disable Background Intelligent Transfer Service"
        '
        'kryptoncheckbox87
        '
        Me.kryptoncheckbox87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox87.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox87.Location = New System.Drawing.Point(18, 220)
        Me.kryptoncheckbox87.Name = "kryptoncheckbox87"
        Me.kryptoncheckbox87.Size = New System.Drawing.Size(131, 19)
        Me.kryptoncheckbox87.TabIndex = 58
        Me.kryptoncheckbox87.Text = "Disable Server Service"
        Me.kryptoncheckbox87.Values.ExtraText = ""
        Me.kryptoncheckbox87.Values.Image = Nothing
        Me.kryptoncheckbox87.Values.Text = "Disable Server Service"
        '
        'kryptoncheckbox88
        '
        Me.kryptoncheckbox88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox88.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox88.Location = New System.Drawing.Point(18, 246)
    End Sub

End Class
End Namespace
