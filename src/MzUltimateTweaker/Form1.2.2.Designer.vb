Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents kryptoncheckbox96 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox95 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox94 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptoncheckbox70 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox69 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox68 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox67 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox66 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox65 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox64 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox63 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox62 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox61 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox54 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptoncheckbox59 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox53 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox52 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox50 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents kryptoncheckbox49 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents kryptoncheckbox103 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents kryptoncheckbox101 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kryptoncheckbox22 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
End Namespace
