Namespace MzUltimateTweaker
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'KryptonLinkLabel13
        '
        Me.KryptonLinkLabel13.Size = New System.Drawing.Size(110, 19)
        Me.KryptonLinkLabel13.TabIndex = 5
        Me.KryptonLinkLabel13.Text = "Internet Explorer"
        Me.KryptonLinkLabel13.Values.ExtraText = ""
        Me.KryptonLinkLabel13.Values.Image = CType(resources.GetObject("KryptonLinkLabel13.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel13.Values.Text = "Internet Explorer"
        '
        'KryptonLinkLabel14
        '
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(14, 120)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(108, 19)
        Me.KryptonLinkLabel14.TabIndex = 4
        Me.KryptonLinkLabel14.Text = "Internet Booster"
        Me.KryptonLinkLabel14.Values.ExtraText = ""
        Me.KryptonLinkLabel14.Values.Image = CType(resources.GetObject("KryptonLinkLabel14.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel14.Values.Text = "Internet Booster"
        '
        'KryptonLinkLabel15
        '
        Me.KryptonLinkLabel15.Location = New System.Drawing.Point(14, 93)
        Me.KryptonLinkLabel15.Name = "KryptonLinkLabel15"
        Me.KryptonLinkLabel15.Size = New System.Drawing.Size(95, 19)
        Me.KryptonLinkLabel15.TabIndex = 3
        Me.KryptonLinkLabel15.Text = "Visual Tweaks"
        Me.KryptonLinkLabel15.Values.ExtraText = ""
        Me.KryptonLinkLabel15.Values.Image = CType(resources.GetObject("KryptonLinkLabel15.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel15.Values.Text = "Visual Tweaks"
        '
        'KryptonLinkLabel16
        '
        Me.KryptonLinkLabel16.Location = New System.Drawing.Point(14, 66)
        Me.KryptonLinkLabel16.Name = "KryptonLinkLabel16"
        Me.KryptonLinkLabel16.Size = New System.Drawing.Size(106, 19)
        Me.KryptonLinkLabel16.TabIndex = 2
        Me.KryptonLinkLabel16.Text = "Services Tweaks"
        Me.KryptonLinkLabel16.Values.ExtraText = ""
        Me.KryptonLinkLabel16.Values.Image = CType(resources.GetObject("KryptonLinkLabel16.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel16.Values.Text = "Services Tweaks"
        '
        'KryptonLinkLabel17
        '
        Me.KryptonLinkLabel17.Location = New System.Drawing.Point(14, 39)
        Me.KryptonLinkLabel17.Name = "KryptonLinkLabel17"
        Me.KryptonLinkLabel17.Size = New System.Drawing.Size(106, 19)
        Me.KryptonLinkLabel17.TabIndex = 1
        Me.KryptonLinkLabel17.Text = "System Tweaks"
        Me.KryptonLinkLabel17.Values.ExtraText = ""
        Me.KryptonLinkLabel17.Values.Image = CType(resources.GetObject("KryptonLinkLabel17.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel17.Values.Text = "System Tweaks"
        '
        'KryptonLinkLabel18
        '
        Me.KryptonLinkLabel18.Location = New System.Drawing.Point(14, 12)
        Me.KryptonLinkLabel18.Name = "KryptonLinkLabel18"
        Me.KryptonLinkLabel18.Size = New System.Drawing.Size(130, 19)
        Me.KryptonLinkLabel18.TabIndex = 0
        Me.KryptonLinkLabel18.Text = "Performance Tweaks"
        Me.KryptonLinkLabel18.Values.ExtraText = ""
        Me.KryptonLinkLabel18.Values.Image = CType(resources.GetObject("KryptonLinkLabel18.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel18.Values.Text = "Performance Tweaks"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(762, 652)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gartalin Ultimate Tweaker"
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        Me.SysPanel.ResumeLayout(False)
        Me.PerfPanel.ResumeLayout(False)
        Me.OneClickT.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WMP.ResumeLayout(False)
        Me.MozFirefox.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.IntExp.ResumeLayout(False)
        Me.IntBoost.ResumeLayout(False)
        Me.IntBoost.PerformLayout()
        Me.VisPanel.ResumeLayout(False)
        Me.ServicesPanel.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
