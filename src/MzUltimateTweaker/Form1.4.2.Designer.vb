Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox2 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox93 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox91 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox92 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox89 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox87 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox88 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox90 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents kryptoncheckbox107 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox102 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox100 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox27 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox56 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox55 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox57 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox58 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox60 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox7 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox86 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox99 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox97 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptonradiobutton10 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Label1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox105 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox104 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox109 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents kryptonradiobutton6 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents kryptonradiobutton7 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents kryptonradiobutton9 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton8 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
End Class
End Namespace
