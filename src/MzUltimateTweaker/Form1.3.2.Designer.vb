Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents kryptoncheckbox29 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox28 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox26 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox25 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox24 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox23 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents kryptoncheckbox51 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents kryptoncheckbox30 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents kryptoncheckbox20 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox19 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents kryptoncheckbox10 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox31 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox6 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox3 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox5 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox4 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox9 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptonradiobutton3 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton2 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton1 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Label31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox17 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox98 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptonradiobutton5 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents kryptonradiobutton4 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
End Namespace
