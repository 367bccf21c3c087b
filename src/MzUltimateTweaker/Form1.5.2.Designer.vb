Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents kryptoncheckbox110 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox111 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox112 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents kryptoncheckbox106 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox108 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptoncheckbox113 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox114 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox115 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox116 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox117 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents kryptoncheckbox118 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox119 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox120 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox121 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox122 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox123 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox124 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox125 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
End Class
End Namespace
