Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'kryptoncheckbox88
        '
        Me.kryptoncheckbox88.Name = "kryptoncheckbox88"
        Me.kryptoncheckbox88.Size = New System.Drawing.Size(162, 19)
        Me.kryptoncheckbox88.TabIndex = 59
        Me.kryptoncheckbox88.Text = "Disable Workstasion Service"
        Me.kryptoncheckbox88.Values.ExtraText = ""
        Me.kryptoncheckbox88.Values.Image = Nothing
        Me.kryptoncheckbox88.Values.Text = "Disable Workstasion Service"
        '
        'kryptoncheckbox90
        '
        Me.kryptoncheckbox90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox90.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox90.Location = New System.Drawing.Point(18, 273)
        Me.kryptoncheckbox90.Name = "kryptoncheckbox90"
        Me.kryptoncheckbox90.Size = New System.Drawing.Size(287, 19)
        Me.kryptoncheckbox90.TabIndex = 60
        Me.kryptoncheckbox90.Text = "Disable NetMeeting Remote Desktop Sharing Service"
        Me.kryptoncheckbox90.Values.ExtraText = ""
        Me.kryptoncheckbox90.Values.Image = Nothing
        Me.kryptoncheckbox90.Values.Text = "Disable NetMeeting Remote Desktop Sharing Service"
        '
        'kryptoncheckbox44
        '
        Me.kryptoncheckbox44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox44.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox44.Location = New System.Drawing.Point(18, 39)
        Me.kryptoncheckbox44.Name = "kryptoncheckbox44"
        Me.kryptoncheckbox44.Size = New System.Drawing.Size(319, 19)
        Me.kryptoncheckbox44.TabIndex = 49
        Me.kryptoncheckbox44.Text = "Disable Windows Firewall/Internet Connection Sharing (ICS)"
        Me.kryptoncheckbox44.Values.ExtraText = ""
        Me.kryptoncheckbox44.Values.Image = Nothing
        Me.kryptoncheckbox44.Values.Text = "Disable Windows Firewall/Internet Connection Sharing (ICS)"
        '
        'kryptoncheckbox42
        '
        Me.kryptoncheckbox42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox42.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox42.Location = New System.Drawing.Point(18, 194)
        Me.kryptoncheckbox42.Name = "kryptoncheckbox42"
        Me.kryptoncheckbox42.Size = New System.Drawing.Size(144, 19)
        Me.kryptoncheckbox42.TabIndex = 47
        Me.kryptoncheckbox42.Text = "Disable Remote Registry"
        Me.kryptoncheckbox42.Values.ExtraText = ""
        Me.kryptoncheckbox42.Values.Image = Nothing
        Me.kryptoncheckbox42.Values.Text = "Disable Remote Registry"
        '
        'kryptoncheckbox32
        '
        Me.kryptoncheckbox32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox32.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox32.Location = New System.Drawing.Point(18, 65)
        Me.kryptoncheckbox32.Name = "kryptoncheckbox32"
        Me.kryptoncheckbox32.Size = New System.Drawing.Size(218, 19)
        Me.kryptoncheckbox32.TabIndex = 0
        Me.kryptoncheckbox32.Text = "Disable Windows Time Synchronization"
        Me.kryptoncheckbox32.Values.ExtraText = ""
        Me.kryptoncheckbox32.Values.Image = Nothing
        Me.kryptoncheckbox32.Values.Text = "Disable Windows Time Synchronization"
        '
        'kryptoncheckbox33
        '
        Me.kryptoncheckbox33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox33.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox33.Location = New System.Drawing.Point(18, 168)
        Me.kryptoncheckbox33.Name = "kryptoncheckbox33"
        Me.kryptoncheckbox33.Size = New System.Drawing.Size(165, 19)
        Me.kryptoncheckbox33.TabIndex = 38
        Me.kryptoncheckbox33.Text = "Disable Windows Messenger"
        Me.kryptoncheckbox33.Values.ExtraText = ""
        Me.kryptoncheckbox33.Values.Image = Nothing
        Me.kryptoncheckbox33.Values.Text = "Disable Windows Messenger"
        '
        'kryptoncheckbox36
        '
        Me.kryptoncheckbox36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox36.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox36.Location = New System.Drawing.Point(18, 91)
        Me.kryptoncheckbox36.Name = "kryptoncheckbox36"
        Me.kryptoncheckbox36.Size = New System.Drawing.Size(246, 19)
        Me.kryptoncheckbox36.TabIndex = 41
        Me.kryptoncheckbox36.Text = "Turn Off Windows Automatic Update Setting"
        Me.kryptoncheckbox36.Values.ExtraText = ""
        Me.kryptoncheckbox36.Values.Image = Nothing
        Me.kryptoncheckbox36.Values.Text = "Turn Off Windows Automatic Update Setting"
        '
        'kryptoncheckbox34
        '
        Me.kryptoncheckbox34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox34.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox34.Location = New System.Drawing.Point(18, 116)
        Me.kryptoncheckbox34.Name = "kryptoncheckbox34"
        Me.kryptoncheckbox34.Size = New System.Drawing.Size(155, 19)
        Me.kryptoncheckbox34.TabIndex = 39
        Me.kryptoncheckbox34.Text = "Disable Remote Assistance"
        Me.kryptoncheckbox34.Values.ExtraText = ""
        Me.kryptoncheckbox34.Values.Image = Nothing
        Me.kryptoncheckbox34.Values.Text = "Disable Remote Assistance"
        '
        'kryptoncheckbox39
        '
        Me.kryptoncheckbox39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox39.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox39.Location = New System.Drawing.Point(18, 142)
        Me.kryptoncheckbox39.Name = "kryptoncheckbox39"
        Me.kryptoncheckbox39.Size = New System.Drawing.Size(114, 19)
        Me.kryptoncheckbox39.TabIndex = 44
        Me.kryptoncheckbox39.Text = "Disable Qos  RSVP"
        Me.kryptoncheckbox39.Values.ExtraText = ""
        Me.kryptoncheckbox39.Values.Image = Nothing
        Me.kryptoncheckbox39.Values.Text = "Disable Qos  RSVP"
        '
        'GroupBox19
        '
        Me.GroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox86)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox93)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox91)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox92)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox48)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox47)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox43)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox35)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox41)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox38)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox40)
        Me.GroupBox19.Controls.Add(Me.kryptoncheckbox37)
        Me.GroupBox19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox19.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(538, 339)
        Me.GroupBox19.TabIndex = 51
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "System Services"
        '
        'kryptoncheckbox86
        '
        Me.kryptoncheckbox86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox86.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox86.Location = New System.Drawing.Point(19, 310)
        Me.kryptoncheckbox86.Name = "kryptoncheckbox86"
        Me.kryptoncheckbox86.Size = New System.Drawing.Size(134, 19)
        Me.kryptoncheckbox86.TabIndex = 58
        Me.kryptoncheckbox86.Text = "Disable Alerter Service"
        Me.kryptoncheckbox86.Values.ExtraText = ""
        Me.kryptoncheckbox86.Values.Image = Nothing
        Me.kryptoncheckbox86.Values.Text = "Disable Alerter Service"
        '
        'kryptoncheckbox93
        '
        Me.kryptoncheckbox93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox93.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox93.Location = New System.Drawing.Point(19, 285)
        Me.kryptoncheckbox93.Name = "kryptoncheckbox93"
        Me.kryptoncheckbox93.Size = New System.Drawing.Size(234, 19)
        Me.kryptoncheckbox93.TabIndex = 57
        Me.kryptoncheckbox93.Text = "Disable WMI Performance Adapter Service"
        Me.kryptoncheckbox93.Values.ExtraText = ""
        Me.kryptoncheckbox93.Values.Image = Nothing
        Me.kryptoncheckbox93.Values.Text = "Disable WMI Performance Adapter Service"
        '
        'kryptoncheckbox91
        '
        Me.kryptoncheckbox91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox91.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox91.Location = New System.Drawing.Point(19, 235)
        Me.kryptoncheckbox91.Name = "kryptoncheckbox91"
        Me.kryptoncheckbox91.Size = New System.Drawing.Size(251, 19)
        Me.kryptoncheckbox91.TabIndex = 55
        Me.kryptoncheckbox91.Text = "Disable Portable Media Serial Number Service"
        Me.kryptoncheckbox91.Values.ExtraText = ""
        Me.kryptoncheckbox91.Values.Image = Nothing
        Me.kryptoncheckbox91.Values.Text = "Disable Portable Media Serial Number Service"
        '
        'kryptoncheckbox92
        '
        Me.kryptoncheckbox92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox92.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox92.Location = New System.Drawing.Point(19, 260)
        Me.kryptoncheckbox92.Name = "kryptoncheckbox92"
        Me.kryptoncheckbox92.Size = New System.Drawing.Size(176, 19)
        Me.kryptoncheckbox92.TabIndex = 56
        Me.kryptoncheckbox92.Text = "Disable Security Center Service"
        Me.kryptoncheckbox92.Values.ExtraText = ""
        Me.kryptoncheckbox92.Values.Image = Nothing
        Me.kryptoncheckbox92.Values.Text = "Disable Security Center Service"
        '
        'kryptoncheckbox48
        '
        Me.kryptoncheckbox48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox48.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox48.Location = New System.Drawing.Point(19, 210)
        Me.kryptoncheckbox48.Name = "kryptoncheckbox48"
        Me.kryptoncheckbox48.Size = New System.Drawing.Size(177, 19)
        Me.kryptoncheckbox48.TabIndex = 50
        Me.kryptoncheckbox48.Text = "Disable Error Reporting Service"
        Me.kryptoncheckbox48.Values.ExtraText = ""
        Me.kryptoncheckbox48.Values.Image = Nothing
        Me.kryptoncheckbox48.Values.Text = "Disable Error Reporting Service"
        '
        'kryptoncheckbox47
        '
        Me.kryptoncheckbox47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox47.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox47.Location = New System.Drawing.Point(19, 185)
        Me.kryptoncheckbox47.Name = "kryptoncheckbox47"
        Me.kryptoncheckbox47.Size = New System.Drawing.Size(124, 19)
        Me.kryptoncheckbox47.TabIndex = 49
        Me.kryptoncheckbox47.Text = "Disable Help Service"
        Me.kryptoncheckbox47.Values.ExtraText = ""
        Me.kryptoncheckbox47.Values.Image = Nothing
        Me.kryptoncheckbox47.Values.Text = "Disable Help Service"
        '
        'kryptoncheckbox43
        '
        Me.kryptoncheckbox43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox43.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox43.Location = New System.Drawing.Point(19, 85)
        Me.kryptoncheckbox43.Name = "kryptoncheckbox43"
        Me.kryptoncheckbox43.Size = New System.Drawing.Size(144, 19)
        Me.kryptoncheckbox43.TabIndex = 48
        Me.kryptoncheckbox43.Text = "Disable Indexing Service"
        Me.kryptoncheckbox43.Values.ExtraText = ""
        Me.kryptoncheckbox43.Values.Image = Nothing
        Me.kryptoncheckbox43.Values.Text = "Disable Indexing Service"
        '
        'kryptoncheckbox35
        '
        Me.kryptoncheckbox35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox35.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox35.Location = New System.Drawing.Point(19, 110)
        Me.kryptoncheckbox35.Name = "kryptoncheckbox35"
        Me.kryptoncheckbox35.Size = New System.Drawing.Size(198, 19)
        Me.kryptoncheckbox35.TabIndex = 40
        Me.kryptoncheckbox35.Text = "Turn Off Built In WinXp Cd Burning"
        Me.kryptoncheckbox35.Values.ExtraText = ""
        Me.kryptoncheckbox35.Values.Image = Nothing
        Me.kryptoncheckbox35.Values.Text = "Turn Off Built In WinXp Cd Burning"
        '
        'kryptoncheckbox41
        '
        Me.kryptoncheckbox41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox41.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox41.Location = New System.Drawing.Point(19, 135)
        Me.kryptoncheckbox41.Name = "kryptoncheckbox41"
        Me.kryptoncheckbox41.Size = New System.Drawing.Size(176, 19)
        Me.kryptoncheckbox41.TabIndex = 46
        Me.kryptoncheckbox41.Text = "Disable System Restore Service"
        Me.kryptoncheckbox41.Values.ExtraText = ""
        Me.kryptoncheckbox41.Values.Image = Nothing
        Me.kryptoncheckbox41.Values.Text = "Disable System Restore Service"
        '
        'kryptoncheckbox38
        '
        Me.kryptoncheckbox38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox38.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox38.Location = New System.Drawing.Point(19, 60)
        Me.kryptoncheckbox38.Name = "kryptoncheckbox38"
        Me.kryptoncheckbox38.Size = New System.Drawing.Size(201, 19)
        Me.kryptoncheckbox38.TabIndex = 43
        Me.kryptoncheckbox38.Text = "Disable Wireless Zero Configuration"
        Me.kryptoncheckbox38.Values.ExtraText = ""
        Me.kryptoncheckbox38.Values.Image = Nothing
        Me.kryptoncheckbox38.Values.Text = "Disable Wireless Zero Configuration"
        '
        'kryptoncheckbox40
        '
        Me.kryptoncheckbox40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox40.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox40.Location = New System.Drawing.Point(19, 35)
        Me.kryptoncheckbox40.Name = "kryptoncheckbox40"
        Me.kryptoncheckbox40.Size = New System.Drawing.Size(258, 19)
        Me.kryptoncheckbox40.TabIndex = 45
        Me.kryptoncheckbox40.Text = "Disable UPNP Service (Universal  Plug and Play)"
        Me.kryptoncheckbox40.Values.ExtraText = ""
        Me.kryptoncheckbox40.Values.Image = Nothing
        Me.kryptoncheckbox40.Values.Text = "Disable UPNP Service (Universal  Plug and Play)"
        '
        'kryptoncheckbox37
        '
        Me.kryptoncheckbox37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox37.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox37.Location = New System.Drawing.Point(19, 160)
        Me.kryptoncheckbox37.Name = "kryptoncheckbox37"
        Me.kryptoncheckbox37.Size = New System.Drawing.Size(119, 19)
        Me.kryptoncheckbox37.TabIndex = 42
        Me.kryptoncheckbox37.Text = "Disable Ups Service"
        Me.kryptoncheckbox37.Values.ExtraText = ""
        Me.kryptoncheckbox37.Values.Image = Nothing
        Me.kryptoncheckbox37.Values.Text = "Disable Ups Service"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(19, 309)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.TabIndex = 24
        Me.PictureBox11.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.Label11)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox20.Controls.Add(Me.Label12)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox20.Location = New System.Drawing.Point(7, 311)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(539, 86)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "       Connections"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(24, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(236, 19)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Max Internet Explorer Connections Per Server "
        Me.Label11.Values.ExtraText = ""
        Me.Label11.Values.Image = Nothing
        Me.Label11.Values.Text = "Max Internet Explorer Connections Per Server "
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Location = New System.Drawing.Point(296, 35)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown4.TabIndex = 12
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(372, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 19)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "entries"
        Me.Label12.Values.ExtraText = ""
        Me.Label12.Values.Image = Nothing
        Me.Label12.Values.Text = "entries"
        '
        'GroupBox30
        '
        Me.GroupBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox55)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox56)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox27)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox59)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox52)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox53)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox50)
        Me.GroupBox30.Controls.Add(Me.kryptoncheckbox49)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox30.Location = New System.Drawing.Point(5, 34)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(541, 258)
        Me.GroupBox30.TabIndex = 0
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "       Internet Explorer Tweaks"
        '
        'kryptoncheckbox55
        '
        Me.kryptoncheckbox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox55.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox55.Location = New System.Drawing.Point(29, 219)
        Me.kryptoncheckbox55.Name = "kryptoncheckbox55"
        Me.kryptoncheckbox55.Size = New System.Drawing.Size(157, 19)
        Me.kryptoncheckbox55.TabIndex = 14
        Me.kryptoncheckbox55.Text = "Disable Automatic Delivery"
        Me.kryptoncheckbox55.Values.ExtraText = ""
        Me.kryptoncheckbox55.Values.Image = Nothing
        Me.kryptoncheckbox55.Values.Text = "Disable Automatic Delivery"
        '
        'kryptoncheckbox56
        '
        Me.kryptoncheckbox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox56.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox56.Location = New System.Drawing.Point(29, 193)
        Me.kryptoncheckbox56.Name = "kryptoncheckbox56"
        Me.kryptoncheckbox56.Size = New System.Drawing.Size(101, 19)
        Me.kryptoncheckbox56.TabIndex = 13
        Me.kryptoncheckbox56.Text = "Show Menu Bar"
        Me.kryptoncheckbox56.Values.ExtraText = ""
        Me.kryptoncheckbox56.Values.Image = Nothing
        Me.kryptoncheckbox56.Values.Text = "Show Menu Bar"
        '
        'kryptoncheckbox27
        '
        Me.kryptoncheckbox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox27.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox27.Location = New System.Drawing.Point(29, 167)
        Me.kryptoncheckbox27.Name = "kryptoncheckbox27"
        Me.kryptoncheckbox27.Size = New System.Drawing.Size(152, 19)
        Me.kryptoncheckbox27.TabIndex = 11
        Me.kryptoncheckbox27.Text = "Disable Password Caching"
        Me.kryptoncheckbox27.Values.ExtraText = ""
        Me.kryptoncheckbox27.Values.Image = Nothing
        Me.kryptoncheckbox27.Values.Text = "Disable Password Caching"
        '
        'kryptoncheckbox59
        '
        Me.kryptoncheckbox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox59.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox59.Location = New System.Drawing.Point(29, 89)
        Me.kryptoncheckbox59.Name = "kryptoncheckbox59"
        Me.kryptoncheckbox59.Size = New System.Drawing.Size(142, 19)
        Me.kryptoncheckbox59.TabIndex = 10
        Me.kryptoncheckbox59.Text = "Disable Search Assistant"
        Me.kryptoncheckbox59.Values.ExtraText = ""
        Me.kryptoncheckbox59.Values.Image = Nothing
        Me.kryptoncheckbox59.Values.Text = "Disable Search Assistant"
        '
        'kryptoncheckbox52
        '
        Me.kryptoncheckbox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox52.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox52.Location = New System.Drawing.Point(29, 115)
        Me.kryptoncheckbox52.Name = "kryptoncheckbox52"
        Me.kryptoncheckbox52.Size = New System.Drawing.Size(215, 19)
        Me.kryptoncheckbox52.TabIndex = 3
        Me.kryptoncheckbox52.Text = "Open PopUps New Pages In New Tabs"
        Me.kryptoncheckbox52.Values.ExtraText = ""
        Me.kryptoncheckbox52.Values.Image = Nothing
        Me.kryptoncheckbox52.Values.Text = "Open PopUps New Pages In New Tabs"
        '
        'kryptoncheckbox53
        '
        Me.kryptoncheckbox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox53.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox53.Location = New System.Drawing.Point(29, 141)
        Me.kryptoncheckbox53.Name = "kryptoncheckbox53"
        Me.kryptoncheckbox53.Size = New System.Drawing.Size(176, 19)
        Me.kryptoncheckbox53.TabIndex = 4
        Me.kryptoncheckbox53.Text = "Delete Temporary Files On Exit"
        Me.kryptoncheckbox53.Values.ExtraText = ""
        Me.kryptoncheckbox53.Values.Image = Nothing
        Me.kryptoncheckbox53.Values.Text = "Delete Temporary Files On Exit"
        '
        'kryptoncheckbox50
        '
        Me.kryptoncheckbox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox50.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox50.Location = New System.Drawing.Point(29, 62)
        Me.kryptoncheckbox50.Name = "kryptoncheckbox50"
        Me.kryptoncheckbox50.Size = New System.Drawing.Size(158, 19)
        Me.kryptoncheckbox50.TabIndex = 1
        Me.kryptoncheckbox50.Text = "Disable Scheduled Updates"
        Me.kryptoncheckbox50.Values.ExtraText = ""
        Me.kryptoncheckbox50.Values.Image = Nothing
        Me.kryptoncheckbox50.Values.Text = "Disable Scheduled Updates"
        '
        'kryptoncheckbox49
        '
        Me.kryptoncheckbox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox49.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox49.Location = New System.Drawing.Point(29, 36)
        Me.kryptoncheckbox49.Name = "kryptoncheckbox49"
        Me.kryptoncheckbox49.Size = New System.Drawing.Size(158, 19)
        Me.kryptoncheckbox49.TabIndex = 0
        Me.kryptoncheckbox49.Text = "Disable Automatic Updates"
        Me.kryptoncheckbox49.Values.ExtraText = ""
        Me.kryptoncheckbox49.Values.Image = Nothing
        Me.kryptoncheckbox49.Values.Text = "Disable Automatic Updates"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(17, 32)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 24
        Me.PictureBox10.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.Label32)
        Me.GroupBox17.Controls.Add(Me.Label30)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox111)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox110)
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Controls.Add(Me.TrackBar1)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox102)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox96)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox95)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox100)
        Me.GroupBox17.Controls.Add(Me.kryptoncheckbox94)
        Me.GroupBox17.Controls.Add(Me.Label13)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox17.Location = New System.Drawing.Point(7, 80)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(540, 351)
        Me.GroupBox17.TabIndex = 43
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Start Menu - Desktop Tweaks"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(204, 310)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 19)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "(pixels)"
        Me.Label32.Values.ExtraText = ""
        Me.Label32.Values.Image = Nothing
        Me.Label32.Values.Text = "(pixels)"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(476, 310)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 19)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "(%)"
        Me.Label30.Values.ExtraText = ""
        Me.Label30.Values.Image = Nothing
        Me.Label30.Values.Text = "(%)"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(150, 309)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(51, 24)
        Me.NumericUpDown10.TabIndex = 35
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(422, 309)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(51, 24)
        Me.NumericUpDown8.TabIndex = 34
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(304, 310)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(107, 19)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Thumbnails quality:"
        Me.Label29.Values.ExtraText = ""
        Me.Label29.Values.Image = Nothing
        Me.Label29.Values.Text = "Thumbnails quality:"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(49, 310)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(91, 19)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Thumbnails size:"
        Me.Label26.Values.ExtraText = ""
        Me.Label26.Values.Image = Nothing
        Me.Label26.Values.Text = "Thumbnails size:"
        '
        'kryptoncheckbox111
        '
        Me.kryptoncheckbox111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox111.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox111.Location = New System.Drawing.Point(19, 258)
        Me.kryptoncheckbox111.Name = "kryptoncheckbox111"
        Me.kryptoncheckbox111.Size = New System.Drawing.Size(323, 19)
        Me.kryptoncheckbox111.TabIndex = 31
        Me.kryptoncheckbox111.Text = "Remove Shared Documents From Explorer And My Compter"
        Me.kryptoncheckbox111.Values.ExtraText = ""
        Me.kryptoncheckbox111.Values.Image = Nothing
        Me.kryptoncheckbox111.Values.Text = "Remove Shared Documents From Explorer And My Compter"
        '
        'kryptoncheckbox110
        '
        Me.kryptoncheckbox110.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox110.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox110.Location = New System.Drawing.Point(19, 232)
        Me.kryptoncheckbox110.Name = "kryptoncheckbox110"
        Me.kryptoncheckbox110.Size = New System.Drawing.Size(236, 19)
        Me.kryptoncheckbox110.TabIndex = 30
        Me.kryptoncheckbox110.Text = "Make My Computer The First Desktop Icon"
        Me.kryptoncheckbox110.Values.ExtraText = ""
        Me.kryptoncheckbox110.Values.Image = Nothing
        Me.kryptoncheckbox110.Values.Text = "Make My Computer The First Desktop Icon"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(325, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 19)
        Me.Label54.TabIndex = 29
        Me.Label54.Text = "10000"
        Me.Label54.Values.ExtraText = ""
        Me.Label54.Values.Image = Nothing
        Me.Label54.Values.Text = "10000"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TrackBar1.Location = New System.Drawing.Point(126, 37)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(193, 45)
        Me.TrackBar1.TabIndex = 28
        Me.TrackBar1.TickFrequency = 10
        '
        'kryptoncheckbox102
        '
        Me.kryptoncheckbox102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox102.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox102.Location = New System.Drawing.Point(19, 206)
        Me.kryptoncheckbox102.Name = "kryptoncheckbox102"
        Me.kryptoncheckbox102.Size = New System.Drawing.Size(206, 19)
        Me.kryptoncheckbox102.TabIndex = 1
        Me.kryptoncheckbox102.Text = "Shows Windows Version On Desktop"
        Me.kryptoncheckbox102.Values.ExtraText = ""
        Me.kryptoncheckbox102.Values.Image = Nothing
        Me.kryptoncheckbox102.Values.Text = "Shows Windows Version On Desktop"
        '
        'kryptoncheckbox96
        '
        Me.kryptoncheckbox96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox96.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox96.Location = New System.Drawing.Point(19, 128)
        Me.kryptoncheckbox96.Name = "kryptoncheckbox96"
        Me.kryptoncheckbox96.Size = New System.Drawing.Size(200, 19)
        Me.kryptoncheckbox96.TabIndex = 21
        Me.kryptoncheckbox96.Text = "Show User Name In The Start Menu"
        Me.kryptoncheckbox96.Values.ExtraText = ""
        Me.kryptoncheckbox96.Values.Image = Nothing
        Me.kryptoncheckbox96.Values.Text = "Show User Name In The Start Menu"
        '
        'kryptoncheckbox95
        '
        Me.kryptoncheckbox95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox95.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox95.Location = New System.Drawing.Point(19, 154)
        Me.kryptoncheckbox95.Name = "kryptoncheckbox95"
        Me.kryptoncheckbox95.Size = New System.Drawing.Size(297, 19)
        Me.kryptoncheckbox95.TabIndex = 18
        Me.kryptoncheckbox95.Text = "Enable History For The Most Recently Used Documents"
        Me.kryptoncheckbox95.Values.ExtraText = ""
        Me.kryptoncheckbox95.Values.Image = Nothing
        Me.kryptoncheckbox95.Values.Text = "Enable History For The Most Recently Used Documents"
        '
        'kryptoncheckbox100
        '
        Me.kryptoncheckbox100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox100.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox100.Location = New System.Drawing.Point(19, 180)
        Me.kryptoncheckbox100.Name = "kryptoncheckbox100"
        Me.kryptoncheckbox100.Size = New System.Drawing.Size(216, 19)
        Me.kryptoncheckbox100.TabIndex = 0
        Me.kryptoncheckbox100.Text = "Hide All Icons And Folders On Desktop"
        Me.kryptoncheckbox100.Values.ExtraText = ""
        Me.kryptoncheckbox100.Values.Image = Nothing
        Me.kryptoncheckbox100.Values.Text = "Hide All Icons And Folders On Desktop"
        '
        'kryptoncheckbox94
        '
        Me.kryptoncheckbox94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox94.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox94.Location = New System.Drawing.Point(19, 100)
        Me.kryptoncheckbox94.Name = "kryptoncheckbox94"
        Me.kryptoncheckbox94.Size = New System.Drawing.Size(162, 19)
        Me.kryptoncheckbox94.TabIndex = 17
        Me.kryptoncheckbox94.Text = "Use Classic Start Menu Style"
        Me.kryptoncheckbox94.Values.ExtraText = ""
        Me.kryptoncheckbox94.Values.Image = Nothing
        Me.kryptoncheckbox94.Values.Text = "Use Classic Start Menu Style"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(14, 50)
    End Sub
End Class
End Namespace
