Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonCheckButton5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckButton7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents IntBoost As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents IntExp As System.Windows.Forms.Panel
    Friend WithEvents MozFirefox As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents WMP As System.Windows.Forms.Panel
    Friend WithEvents OneClickT As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLinkLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Private WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Private WithEvents Label2 As Label
    Friend WithEvents PerfBut2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents PerfBut1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
End Namespace
