Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.CompilerServices


Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 19)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Start Menu Delay:"
        Me.Label13.Values.ExtraText = ""
        Me.Label13.Values.Image = Nothing
        Me.Label13.Values.Text = "Start Menu Delay:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(370, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 19)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "msec"
        Me.Label4.Values.ExtraText = ""
        Me.Label4.Values.Image = Nothing
        Me.Label4.Values.Text = "msec"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.KryptonButton1)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.kryptoncheckbox112)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox5.Location = New System.Drawing.Point(6, 76)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(542, 152)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Automatic Login"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(345, 110)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton1.TabIndex = 10
        Me.KryptonButton1.Text = " Apply"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.Text = " Apply"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(149, 112)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(176, 24)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(149, 84)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(176, 24)
        Me.TextBox6.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(149, 57)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(176, 24)
        Me.TextBox5.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(42, 116)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 19)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Computer Name:"
        Me.Label25.Values.ExtraText = ""
        Me.Label25.Values.Image = Nothing
        Me.Label25.Values.Text = "Computer Name:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(42, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 19)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "Password:"
        Me.Label23.Values.ExtraText = ""
        Me.Label23.Values.Image = Nothing
        Me.Label23.Values.Text = "Password:"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(42, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 19)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "User Name:"
        Me.Label21.Values.ExtraText = ""
        Me.Label21.Values.Image = Nothing
        Me.Label21.Values.Text = "User Name:"
        '
        'kryptoncheckbox112
        '
        Me.kryptoncheckbox112.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox112.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox112.Location = New System.Drawing.Point(33, 27)
        Me.kryptoncheckbox112.Name = "kryptoncheckbox112"
        Me.kryptoncheckbox112.Size = New System.Drawing.Size(142, 19)
        Me.kryptoncheckbox112.TabIndex = 3
        Me.kryptoncheckbox112.Text = "Enable Automatic Login"
        Me.kryptoncheckbox112.Values.ExtraText = ""
        Me.kryptoncheckbox112.Values.Image = Nothing
        Me.kryptoncheckbox112.Values.Text = "Enable Automatic Login"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox3.Controls.Add(Me.kryptoncheckbox107)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.kryptoncheckbox109)
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox3.Location = New System.Drawing.Point(7, 233)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(541, 273)
        Me.GroupBox3.TabIndex = 71
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Icon - Start Menu Tweaks"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(234, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 19)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "pix."
        Me.Label37.Values.ExtraText = ""
        Me.Label37.Values.Image = Nothing
        Me.Label37.Values.Text = "pix."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(233, 106)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 19)
        Me.Label36.TabIndex = 76
        Me.Label36.Text = "pix."
        Me.Label36.Values.ExtraText = ""
        Me.Label36.Values.Image = Nothing
        Me.Label36.Values.Text = "pix."
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(188, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 19)
        Me.Label35.TabIndex = 75
        Me.Label35.Text = "pixels"
        Me.Label35.Values.ExtraText = ""
        Me.Label35.Values.Image = Nothing
        Me.Label35.Values.Text = "pixels"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(179, 132)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(51, 24)
        Me.NumericUpDown12.TabIndex = 74
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(34, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(121, 19)
        Me.Label34.TabIndex = 73
        Me.Label34.Text = "Icon Horizontal Space:"
        Me.Label34.Values.ExtraText = ""
        Me.Label34.Values.Image = Nothing
        Me.Label34.Values.Text = "Icon Horizontal Space:"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(179, 101)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(51, 24)
        Me.NumericUpDown11.TabIndex = 72
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(34, 104)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(107, 19)
        Me.Label33.TabIndex = 71
        Me.Label33.Text = "Icon Vertical Space:"
        Me.Label33.Values.ExtraText = ""
        Me.Label33.Values.Image = Nothing
        Me.Label33.Values.Text = "Icon Vertical Space:"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Location = New System.Drawing.Point(118, 29)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown5.Size = New System.Drawing.Size(67, 24)
        Me.NumericUpDown5.TabIndex = 70
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(112, 177)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(94, 19)
        Me.Label56.TabIndex = 69
        Me.Label56.Text = "Start Menu Icons"
        Me.Label56.Values.ExtraText = ""
        Me.Label56.Values.Image = Nothing
        Me.Label56.Values.Text = "Start Menu Icons"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown9.Location = New System.Drawing.Point(156, 61)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown9.Size = New System.Drawing.Size(67, 24)
        Me.NumericUpDown9.TabIndex = 9
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kryptoncheckbox107
        '
        Me.kryptoncheckbox107.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kryptoncheckbox107.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox107.Location = New System.Drawing.Point(33, 63)
        Me.kryptoncheckbox107.Name = "kryptoncheckbox107"
        Me.kryptoncheckbox107.Size = New System.Drawing.Size(103, 19)
        Me.kryptoncheckbox107.TabIndex = 6
        Me.kryptoncheckbox107.Text = "Icon Cache Size:"
        Me.kryptoncheckbox107.Values.ExtraText = ""
        Me.kryptoncheckbox107.Values.Image = Nothing
        Me.kryptoncheckbox107.Values.Text = "Icon Cache Size:"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(349, 177)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(78, 19)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "Control Panel"
        Me.Label55.Values.ExtraText = ""
        Me.Label55.Values.Image = Nothing
        Me.Label55.Values.Text = "Control Panel"
        '
        'kryptoncheckbox109
        '
        Me.kryptoncheckbox109.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptoncheckbox109.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox109.Location = New System.Drawing.Point(33, 33)
        Me.kryptoncheckbox109.Name = "kryptoncheckbox109"
        Me.kryptoncheckbox109.Size = New System.Drawing.Size(69, 19)
        Me.kryptoncheckbox109.TabIndex = 2
        Me.kryptoncheckbox109.Text = "Icon Size:"
        Me.kryptoncheckbox109.Values.ExtraText = ""
        Me.kryptoncheckbox109.Values.Image = Nothing
        Me.kryptoncheckbox109.Values.Text = "Icon Size:"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.PictureBox14)
        Me.Panel5.Controls.Add(Me.kryptonradiobutton6)
        Me.Panel5.Controls.Add(Me.PictureBox15)
        Me.Panel5.Controls.Add(Me.kryptonradiobutton7)
        Me.Panel5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(74, 184)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(174, 80)
        Me.Panel5.TabIndex = 66
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(7, 9)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        '
        'kryptonradiobutton6
        '
        Me.kryptonradiobutton6.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton6.Location = New System.Drawing.Point(43, 16)
        Me.kryptonradiobutton6.Name = "kryptonradiobutton6"
        Me.kryptonradiobutton6.Size = New System.Drawing.Size(109, 19)
        Me.kryptonradiobutton6.TabIndex = 23
        Me.kryptonradiobutton6.Text = "Show Large Icons"
        Me.kryptonradiobutton6.Values.ExtraText = ""
        Me.kryptonradiobutton6.Values.Image = Nothing
        Me.kryptonradiobutton6.Values.Text = "Show Large Icons"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(16, 55)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 27
        Me.PictureBox15.TabStop = False
        '
        'kryptonradiobutton7
        '
        Me.kryptonradiobutton7.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton7.Location = New System.Drawing.Point(43, 52)
        Me.kryptonradiobutton7.Name = "kryptonradiobutton7"
        Me.kryptonradiobutton7.Size = New System.Drawing.Size(108, 19)
        Me.kryptonradiobutton7.TabIndex = 24
        Me.kryptonradiobutton7.Text = "Show Small Icons"
        Me.kryptonradiobutton7.Values.ExtraText = ""
        Me.kryptonradiobutton7.Values.Image = Nothing
        Me.kryptonradiobutton7.Values.Text = "Show Small Icons"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.kryptonradiobutton9)
        Me.Panel6.Controls.Add(Me.kryptonradiobutton8)
        Me.Panel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(308, 184)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(174, 80)
        Me.Panel6.TabIndex = 68
        '
        'kryptonradiobutton9
        '
        Me.kryptonradiobutton9.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton9.Location = New System.Drawing.Point(26, 14)
        Me.kryptonradiobutton9.Name = "kryptonradiobutton9"
        Me.kryptonradiobutton9.Size = New System.Drawing.Size(107, 19)
        Me.kryptonradiobutton9.TabIndex = 29
        Me.kryptonradiobutton9.Text = "Display As A Link"
        Me.kryptonradiobutton9.Values.ExtraText = ""
        Me.kryptonradiobutton9.Values.Image = Nothing
        Me.kryptonradiobutton9.Values.Text = "Display As A Link"
        '
        'kryptonradiobutton8
        '
        Me.kryptonradiobutton8.ForeColor = System.Drawing.Color.Black
        Me.kryptonradiobutton8.Location = New System.Drawing.Point(26, 46)
        Me.kryptonradiobutton8.Name = "kryptonradiobutton8"
        Me.kryptonradiobutton8.Size = New System.Drawing.Size(115, 19)
        Me.kryptonradiobutton8.TabIndex = 28
        Me.kryptonradiobutton8.Text = "Display As A Menu"
        Me.kryptonradiobutton8.Values.ExtraText = ""
        Me.kryptonradiobutton8.Values.Image = Nothing
        Me.kryptonradiobutton8.Values.Text = "Display As A Menu"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.KryptonButton8)
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox8.Location = New System.Drawing.Point(6, 344)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(544, 57)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "      Optimize Boot Files"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton8.Location = New System.Drawing.Point(396, 20)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton8.TabIndex = 17
        Me.KryptonButton8.Text = " Optimize Now"
        Me.KryptonButton8.Values.ExtraText = ""
        Me.KryptonButton8.Values.Image = CType(resources.GetObject("KryptonButton8.Values.Image"), System.Drawing.Image)
        Me.KryptonButton8.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton8.Values.Text = " Optimize Now"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 16
        Me.PictureBox7.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(266, 19)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Optimize Boot Files (can take from 5 to 15 minutes)"
        Me.Label3.Values.ExtraText = ""
        Me.Label3.Values.Image = Nothing
        Me.Label3.Values.Text = "Optimize Boot Files (can take from 5 to 15 minutes)"
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.KryptonButton5)
        Me.GroupBox10.Controls.Add(Me.PictureBox4)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox10.Location = New System.Drawing.Point(4, 96)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(546, 67)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "      Disable WPA"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton5.Location = New System.Drawing.Point(398, 25)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton5.TabIndex = 14
        Me.KryptonButton5.Text = " Disable"
        Me.KryptonButton5.Values.ExtraText = ""
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton5.Values.Text = " Disable"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 13
        Me.PictureBox4.TabStop = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(12, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(307, 34)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Click This Button To Disable Windows Product Activation. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have already activate" & _
            "d your XP!)"
        Me.Label19.Values.ExtraText = ""
        Me.Label19.Values.Image = Nothing
        Me.Label19.Values.Text = "Click This Button To Disable Windows Product Activation. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have already activate" & _
            "d your XP!)"
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.KryptonButton6)
        Me.GroupBox11.Controls.Add(Me.PictureBox5)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox11.Location = New System.Drawing.Point(5, 178)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(545, 67)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "      Disable Zip"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton6.Location = New System.Drawing.Point(397, 25)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton6.TabIndex = 15
        Me.KryptonButton6.Text = " Disable"
        Me.KryptonButton6.Values.ExtraText = ""
        Me.KryptonButton6.Values.Image = CType(resources.GetObject("KryptonButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonButton6.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton6.Values.Text = " Disable"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(9, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(12, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(284, 34)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too slow for your PC" & _
            ".)"
        Me.Label27.Values.ExtraText = ""
        Me.Label27.Values.Image = Nothing
        Me.Label27.Values.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too slow for your PC" & _
            ".)"
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.KryptonButton7)
        Me.GroupBox12.Controls.Add(Me.PictureBox6)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox12.Location = New System.Drawing.Point(5, 260)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(545, 67)
        Me.GroupBox12.TabIndex = 23
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "      Unistall Windows MSN Messenger"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton7.Location = New System.Drawing.Point(397, 24)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton7.TabIndex = 16
        Me.KryptonButton7.Text = " Uninstall"
        Me.KryptonButton7.Values.ExtraText = ""
        Me.KryptonButton7.Values.Image = CType(resources.GetObject("KryptonButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonButton7.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton7.Values.Text = " Uninstall"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(12, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 34)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label28.Values.ExtraText = ""
        Me.Label28.Values.Image = Nothing
        Me.Label28.Values.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.KryptonButton4)
        Me.GroupBox9.Controls.Add(Me.PictureBox3)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox9.Location = New System.Drawing.Point(5, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(545, 67)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "      Disable RWC"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton4.Location = New System.Drawing.Point(397, 23)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(116, 26)
        Me.KryptonButton4.TabIndex = 13
        Me.KryptonButton4.Text = " Disable"
        Me.KryptonButton4.Values.ExtraText = ""
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton4.Values.Text = " Disable"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(9, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(12, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(232, 34)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomend" & _
            "ed, Click)"
        Me.Label18.Values.ExtraText = ""
        Me.Label18.Values.Image = Nothing
        Me.Label18.Values.Text = "Click This Button To Disable The Registration " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wizard Control. (Recomend" & _
            "ed, Click)"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox25)
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.GroupBox40)
        Me.TabPage4.Controls.Add(Me.GroupBox41)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(460, 238)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "One-Click Tweaks"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox25.Controls.Add(Me.Button10)
        Me.GroupBox25.Controls.Add(Me.Label39)
        Me.GroupBox25.Location = New System.Drawing.Point(3, 63)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox25.TabIndex = 21
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Disable WPA"
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(354, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(71, 36)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "  OK!"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(307, 34)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Click This Button To Disable WPA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have already activated y" & _
            "our XP!)"
        Me.Label39.Values.ExtraText = ""
        Me.Label39.Values.Image = Nothing
        Me.Label39.Values.Text = "Click This Button To Disable WPA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended only if you have already activated y" & _
            "our XP!)"
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox27.Controls.Add(Me.Label40)
        Me.GroupBox27.Controls.Add(Me.Button15)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 118)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox27.TabIndex = 22
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Disable Zip"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(284, 34)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too slow for your " & _
            "PC.)"
        Me.Label40.Values.ExtraText = ""
        Me.Label40.Values.Image = Nothing
        Me.Label40.Values.Text = "Click This Button To Disable Zip Folders. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommended if Zip folders are too slow for your " & _
            "PC.)"
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(354, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(71, 36)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "  OK!"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox40.Controls.Add(Me.Label41)
        Me.GroupBox40.Controls.Add(Me.Button16)
        Me.GroupBox40.Location = New System.Drawing.Point(3, 174)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(440, 52)
        Me.GroupBox40.TabIndex = 23
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Unistall MSN"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(230, 34)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label41.Values.ExtraText = ""
        Me.Label41.Values.Image = Nothing
        Me.Label41.Values.Text = "Click This Button If You Want To Completely " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unistall MSN Messenger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button16
        '
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(354, 12)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(71, 36)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "  OK!"
    End Sub

End Class
End Namespace
