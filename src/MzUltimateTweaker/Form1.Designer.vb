Namespace MzUltimateTweaker
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla
    'nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox71 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox72 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox73 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox74 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox75 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox76 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox77 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox78 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox79 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox80 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox81 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox82 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox83 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox84 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox85 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.KryptonCheckBox135 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox134 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox133 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox132 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox130 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox129 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox128 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox127 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonCheckBox126 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox117 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox113 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox114 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox115 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox116 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox108 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox60 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox103 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.kryptoncheckbox101 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.kryptonradiobutton5 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonradiobutton4 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox98 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox22 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox46 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox45 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox16 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox12 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox15 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox14 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox11 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox13 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox89 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox87 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox88 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox90 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox44 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox42 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox32 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox33 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox36 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox34 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox39 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox86 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox93 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox91 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox92 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox48 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox47 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox43 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox35 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox41 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox38 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox40 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox37 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox55 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox56 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox27 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox59 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox52 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox53 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox50 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox49 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptoncheckbox111 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox110 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.kryptoncheckbox102 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox96 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox95 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox100 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox94 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptoncheckbox112 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.kryptoncheckbox107 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptoncheckbox109 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.kryptonradiobutton6 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.kryptonradiobutton7 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.kryptonradiobutton9 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonradiobutton8 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Button15 = New System.Windows.Forms.Button
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Button16 = New System.Windows.Forms.Button
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Button17 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.kryptoncheckbox105 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox104 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox99 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox97 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox58 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox51 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.kryptoncheckbox29 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox28 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox26 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox25 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox24 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox23 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.kryptoncheckbox106 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox57 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox54 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox67 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox70 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox69 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox68 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox64 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox66 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox65 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox63 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox62 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox61 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.kryptoncheckbox9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.kryptoncheckbox30 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.kryptoncheckbox21 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox20 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox18 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox19 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.kryptoncheckbox10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox31 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.kryptonradiobutton10 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonradiobutton3 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonradiobutton2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonradiobutton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptoncheckbox17 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.kryptoncheckbox118 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox119 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox120 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox121 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox122 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox123 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox124 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptoncheckbox125 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLinkLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPalette5 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.Funtime2 = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.KryptonLinkLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ButtonSpecHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLinkLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.SysPanel = New System.Windows.Forms.Panel
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.PerfPanel = New System.Windows.Forms.Panel
        Me.PerfBut2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.PerfBut1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.OneClickT = New System.Windows.Forms.Panel
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.WMP = New System.Windows.Forms.Panel
        Me.MozFirefox = New System.Windows.Forms.Panel
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.IntExp = New System.Windows.Forms.Panel
        Me.IntBoost = New System.Windows.Forms.Panel
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.VisPanel = New System.Windows.Forms.Panel
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.ServicesPanel = New System.Windows.Forms.Panel
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLinkLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        Me.SysPanel.SuspendLayout()
        Me.PerfPanel.SuspendLayout()
        Me.OneClickT.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WMP.SuspendLayout()
        Me.MozFirefox.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.IntExp.SuspendLayout()
        Me.IntBoost.SuspendLayout()
        Me.VisPanel.SuspendLayout()
        Me.ServicesPanel.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(297, 10)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel7.TabIndex = 53
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "System Services"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(23, 10)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel8.TabIndex = 52
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Internet Services"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox71)
        Me.GroupBox34.Controls.Add(Me.GroupBox35)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox79)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox80)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox81)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox82)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox83)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox84)
        Me.GroupBox34.Controls.Add(Me.kryptoncheckbox85)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 161)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(441, 161)
        Me.GroupBox34.TabIndex = 51
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "System Services"
        '
        'kryptoncheckbox71
        '
        Me.kryptoncheckbox71.Location = New System.Drawing.Point(15, 139)
        Me.kryptoncheckbox71.Name = "kryptoncheckbox71"
        Me.kryptoncheckbox71.Size = New System.Drawing.Size(177, 19)
        Me.kryptoncheckbox71.TabIndex = 50
        Me.kryptoncheckbox71.Text = "Disable Error Reporting Service"
        Me.kryptoncheckbox71.Values.ExtraText = ""
        Me.kryptoncheckbox71.Values.Image = Nothing
        Me.kryptoncheckbox71.Values.Text = "Disable Error Reporting Service"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox72)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox73)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox74)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox75)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox76)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox77)
        Me.GroupBox35.Controls.Add(Me.kryptoncheckbox78)
        Me.GroupBox35.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(441, 149)
        Me.GroupBox35.TabIndex = 50
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Internet Services"
        '
        'kryptoncheckbox72
        '
        Me.kryptoncheckbox72.Location = New System.Drawing.Point(15, 21)
        Me.kryptoncheckbox72.Name = "kryptoncheckbox72"
        Me.kryptoncheckbox72.Size = New System.Drawing.Size(319, 19)
        Me.kryptoncheckbox72.TabIndex = 49
        Me.kryptoncheckbox72.Text = "Disable Windows Firewall/Internet Connection Sharing (ICS)"
        Me.kryptoncheckbox72.Values.ExtraText = ""
        Me.kryptoncheckbox72.Values.Image = Nothing
        Me.kryptoncheckbox72.Values.Text = "Disable Windows Firewall/Internet Connection Sharing (ICS)"
        '
        'kryptoncheckbox73
        '
        Me.kryptoncheckbox73.Location = New System.Drawing.Point(15, 38)
        Me.kryptoncheckbox73.Name = "kryptoncheckbox73"
        Me.kryptoncheckbox73.Size = New System.Drawing.Size(218, 19)
        Me.kryptoncheckbox73.TabIndex = 0
        Me.kryptoncheckbox73.Text = "Disable Windows Time Synchronization"
        Me.kryptoncheckbox73.Values.ExtraText = ""
        Me.kryptoncheckbox73.Values.Image = Nothing
        Me.kryptoncheckbox73.Values.Text = "Disable Windows Time Synchronization"
        '
        'kryptoncheckbox74
        '
        Me.kryptoncheckbox74.Location = New System.Drawing.Point(15, 108)
        Me.kryptoncheckbox74.Name = "kryptoncheckbox74"
        Me.kryptoncheckbox74.Size = New System.Drawing.Size(165, 19)
        Me.kryptoncheckbox74.TabIndex = 38
        Me.kryptoncheckbox74.Text = "Disable Windows Messenger"
        Me.kryptoncheckbox74.Values.ExtraText = ""
        Me.kryptoncheckbox74.Values.Image = Nothing
        Me.kryptoncheckbox74.Values.Text = "Disable Windows Messenger"
        '
        'kryptoncheckbox75
        '
        Me.kryptoncheckbox75.Location = New System.Drawing.Point(15, 55)
        Me.kryptoncheckbox75.Name = "kryptoncheckbox75"
        Me.kryptoncheckbox75.Size = New System.Drawing.Size(246, 19)
        Me.kryptoncheckbox75.TabIndex = 41
        Me.kryptoncheckbox75.Text = "Turn Off Windows Automatic Update Setting"
        Me.kryptoncheckbox75.Values.ExtraText = ""
        Me.kryptoncheckbox75.Values.Image = Nothing
        Me.kryptoncheckbox75.Values.Text = "Turn Off Windows Automatic Update Setting"
        '
        'kryptoncheckbox76
        '
        Me.kryptoncheckbox76.Location = New System.Drawing.Point(15, 72)
        Me.kryptoncheckbox76.Name = "kryptoncheckbox76"
        Me.kryptoncheckbox76.Size = New System.Drawing.Size(155, 19)
        Me.kryptoncheckbox76.TabIndex = 39
        Me.kryptoncheckbox76.Text = "Disable Remote Assistance"
        Me.kryptoncheckbox76.Values.ExtraText = ""
        Me.kryptoncheckbox76.Values.Image = Nothing
        Me.kryptoncheckbox76.Values.Text = "Disable Remote Assistance"
        '
        'kryptoncheckbox77
        '
        Me.kryptoncheckbox77.Location = New System.Drawing.Point(15, 125)
        Me.kryptoncheckbox77.Name = "kryptoncheckbox77"
        Me.kryptoncheckbox77.Size = New System.Drawing.Size(144, 19)
        Me.kryptoncheckbox77.TabIndex = 47
        Me.kryptoncheckbox77.Text = "Disable Remote Registry"
        Me.kryptoncheckbox77.Values.ExtraText = ""
        Me.kryptoncheckbox77.Values.Image = Nothing
        Me.kryptoncheckbox77.Values.Text = "Disable Remote Registry"
        '
        'kryptoncheckbox78
        '
        Me.kryptoncheckbox78.Location = New System.Drawing.Point(15, 90)
        Me.kryptoncheckbox78.Name = "kryptoncheckbox78"
        Me.kryptoncheckbox78.Size = New System.Drawing.Size(114, 19)
        Me.kryptoncheckbox78.TabIndex = 44
        Me.kryptoncheckbox78.Text = "Disable Qos  RSVP"
        Me.kryptoncheckbox78.Values.ExtraText = ""
        Me.kryptoncheckbox78.Values.Image = Nothing
        Me.kryptoncheckbox78.Values.Text = "Disable Qos  RSVP"
        '
        'kryptoncheckbox79
        '
        Me.kryptoncheckbox79.Location = New System.Drawing.Point(15, 122)
        Me.kryptoncheckbox79.Name = "kryptoncheckbox79"
        Me.kryptoncheckbox79.Size = New System.Drawing.Size(124, 19)
        Me.kryptoncheckbox79.TabIndex = 49
        Me.kryptoncheckbox79.Text = "Disable Help Service"
        Me.kryptoncheckbox79.Values.ExtraText = ""
        Me.kryptoncheckbox79.Values.Image = Nothing
        Me.kryptoncheckbox79.Values.Text = "Disable Help Service"
        '
        'kryptoncheckbox80
        '
        Me.kryptoncheckbox80.ForeColor = System.Drawing.Color.Black
        Me.kryptoncheckbox80.Location = New System.Drawing.Point(15, 53)
        Me.kryptoncheckbox80.Name = "kryptoncheckbox80"
        Me.kryptoncheckbox80.Size = New System.Drawing.Size(144, 19)
        Me.kryptoncheckbox80.TabIndex = 48
        Me.kryptoncheckbox80.Text = "Disable Indexing Service"
        Me.kryptoncheckbox80.Values.ExtraText = ""
        Me.kryptoncheckbox80.Values.Image = Nothing
        Me.kryptoncheckbox80.Values.Text = "Disable Indexing Service"
        '
        'kryptoncheckbox81
        '
        Me.kryptoncheckbox81.Location = New System.Drawing.Point(15, 70)
        Me.kryptoncheckbox81.Name = "kryptoncheckbox81"
        Me.kryptoncheckbox81.Size = New System.Drawing.Size(198, 19)
        Me.kryptoncheckbox81.TabIndex = 40
        Me.kryptoncheckbox81.Text = "Turn Off Built In WinXp Cd Burning"
        Me.kryptoncheckbox81.Values.ExtraText = ""
        Me.kryptoncheckbox81.Values.Image = Nothing
        Me.kryptoncheckbox81.Values.Text = "Turn Off Built In WinXp Cd Burning"
        '
        'kryptoncheckbox82
        '
        Me.kryptoncheckbox82.Location = New System.Drawing.Point(15, 87)
        Me.kryptoncheckbox82.Name = "kryptoncheckbox82"
        Me.kryptoncheckbox82.Size = New System.Drawing.Size(176, 19)
        Me.kryptoncheckbox82.TabIndex = 46
        Me.kryptoncheckbox82.Text = "Disable System Restore Service"
        Me.kryptoncheckbox82.Values.ExtraText = ""
        Me.kryptoncheckbox82.Values.Image = Nothing
        Me.kryptoncheckbox82.Values.Text = "Disable System Restore Service"
        '
        'kryptoncheckbox83
        '
        Me.kryptoncheckbox83.Location = New System.Drawing.Point(15, 37)
        Me.kryptoncheckbox83.Name = "kryptoncheckbox83"
        Me.kryptoncheckbox83.Size = New System.Drawing.Size(201, 19)
        Me.kryptoncheckbox83.TabIndex = 43
        Me.kryptoncheckbox83.Text = "Disable Wireless Zero Configuration"
        Me.kryptoncheckbox83.Values.ExtraText = ""
        Me.kryptoncheckbox83.Values.Image = Nothing
        Me.kryptoncheckbox83.Values.Text = "Disable Wireless Zero Configuration"
        '
        'kryptoncheckbox84
        '
        Me.kryptoncheckbox84.Location = New System.Drawing.Point(15, 21)
        Me.kryptoncheckbox84.Name = "kryptoncheckbox84"
        Me.kryptoncheckbox84.Size = New System.Drawing.Size(258, 19)
        Me.kryptoncheckbox84.TabIndex = 45
        Me.kryptoncheckbox84.Text = "Disable UPNP Service (Universal  Plug and Play)"
        Me.kryptoncheckbox84.Values.ExtraText = ""
        Me.kryptoncheckbox84.Values.Image = Nothing
        Me.kryptoncheckbox84.Values.Text = "Disable UPNP Service (Universal  Plug and Play)"
        '
        'kryptoncheckbox85
        '
        Me.kryptoncheckbox85.Location = New System.Drawing.Point(15, 105)
        Me.kryptoncheckbox85.Name = "kryptoncheckbox85"
        Me.kryptoncheckbox85.Size = New System.Drawing.Size(119, 19)
        Me.kryptoncheckbox85.TabIndex = 42
        Me.kryptoncheckbox85.Text = "Disable Ups Service"
        Me.kryptoncheckbox85.Values.ExtraText = ""
        Me.kryptoncheckbox85.Values.Image = Nothing
        Me.kryptoncheckbox85.Values.Text = "Disable Ups Service"
        '
        'GroupBox21
        '
        Me.GroupBox21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox135)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox134)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox133)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox132)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox130)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox129)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox128)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox127)
        Me.GroupBox21.Controls.Add(Me.KryptonCheckBox126)
        Me.GroupBox21.Controls.Add(Me.kryptoncheckbox117)
        Me.GroupBox21.Controls.Add(Me.kryptoncheckbox113)
        Me.GroupBox21.Controls.Add(Me.kryptoncheckbox114)
        Me.GroupBox21.Controls.Add(Me.kryptoncheckbox115)
        Me.GroupBox21.Controls.Add(Me.kryptoncheckbox116)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.OrangeRed
        Me.GroupBox21.Location = New System.Drawing.Point(6, 80)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(538, 417)
        Me.GroupBox21.TabIndex = 67
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Windows Tweaks II"
        '
        'KryptonCheckBox135
        '
        Me.KryptonCheckBox135.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox135.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox135.Location = New System.Drawing.Point(20, 371)
        Me.KryptonCheckBox135.Name = "KryptonCheckBox135"
        Me.KryptonCheckBox135.Size = New System.Drawing.Size(196, 19)
        Me.KryptonCheckBox135.TabIndex = 30
        Me.KryptonCheckBox135.Text = "Restore Folder Windows at Startup"
        Me.KryptonCheckBox135.Values.ExtraText = ""
        Me.KryptonCheckBox135.Values.Image = Nothing
        Me.KryptonCheckBox135.Values.Text = "Restore Folder Windows at Startup"
        '
        'KryptonCheckBox134
        '
        Me.KryptonCheckBox134.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox134.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox134.Location = New System.Drawing.Point(20, 345)
        Me.KryptonCheckBox134.Name = "KryptonCheckBox134"
        Me.KryptonCheckBox134.Size = New System.Drawing.Size(168, 19)
        Me.KryptonCheckBox134.TabIndex = 29
        Me.KryptonCheckBox134.Text = "Enable Auto Complete Mode"
        Me.KryptonCheckBox134.Values.ExtraText = ""
        Me.KryptonCheckBox134.Values.Image = Nothing
        Me.KryptonCheckBox134.Values.Text = "Enable Auto Complete Mode"
        '
        'KryptonCheckBox133
        '
        Me.KryptonCheckBox133.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox133.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox133.Location = New System.Drawing.Point(20, 319)
        Me.KryptonCheckBox133.Name = "KryptonCheckBox133"
        Me.KryptonCheckBox133.Size = New System.Drawing.Size(353, 19)
        Me.KryptonCheckBox133.TabIndex = 28
        Me.KryptonCheckBox133.Text = "Stop The System Automatically Rebooting After Windows Updates"
        Me.KryptonCheckBox133.Values.ExtraText = ""
        Me.KryptonCheckBox133.Values.Image = Nothing
        Me.KryptonCheckBox133.Values.Text = "Stop The System Automatically Rebooting After Windows Updates"
        '
        'KryptonCheckBox132
        '
        Me.KryptonCheckBox132.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox132.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox132.Location = New System.Drawing.Point(20, 293)
        Me.KryptonCheckBox132.Name = "KryptonCheckBox132"
        Me.KryptonCheckBox132.Size = New System.Drawing.Size(226, 19)
        Me.KryptonCheckBox132.TabIndex = 27
        Me.KryptonCheckBox132.Text = "Automatically Expand Folders in Explorer"
        Me.KryptonCheckBox132.Values.ExtraText = ""
        Me.KryptonCheckBox132.Values.Image = Nothing
        Me.KryptonCheckBox132.Values.Text = "Automatically Expand Folders in Explorer"
        '
        'KryptonCheckBox130
        '
        Me.KryptonCheckBox130.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox130.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox130.Location = New System.Drawing.Point(20, 267)
        Me.KryptonCheckBox130.Name = "KryptonCheckBox130"
        Me.KryptonCheckBox130.Size = New System.Drawing.Size(287, 19)
        Me.KryptonCheckBox130.TabIndex = 25
        Me.KryptonCheckBox130.Text = "Convert an IEEE 1394 Device to a Dynamic Disk Drive"
        Me.KryptonCheckBox130.Values.ExtraText = ""
        Me.KryptonCheckBox130.Values.Image = Nothing
        Me.KryptonCheckBox130.Values.Text = "Convert an IEEE 1394 Device to a Dynamic Disk Drive"
        '
        'KryptonCheckBox129
        '
        Me.KryptonCheckBox129.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox129.ForeColor = System.Drawing.Color.Black
        Me.KryptonCheckBox129.Location = New System.Drawing.Point(20, 241)
        Me.KryptonCheckBox129.Name = "KryptonCheckBox129"
        Me.KryptonCheckBox129.Size = New System.Drawing.Size(186, 19)
        Me.KryptonCheckBox129.TabIndex = 24
        Me.KryptonCheckBox129.Text = "Disable Desktop Cleanup Wizard"
        Me.KryptonCheckBox129.Values.ExtraText = ""
        Me.KryptonCheckBox129.Values.Image = Nothing
        Me.KryptonCheckBox129.Values.Text = "Disable Desktop Cleanup Wizard"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonCheckBox126 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox127 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox128 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox129 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox130 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox132 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox133 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox134 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox135 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonPalette5 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents Funtime2 As System.Windows.Forms.Timer
End Class
End Namespace
