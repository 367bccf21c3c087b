''' <summary>
''' Opens the main form through ShowMainForm and checks that it is visible with its caption, that
''' four tweak panels sit in KryptonPanel3, and that start-up tweaks and group captions are in
''' place.
''' </summary>
Module MainFormTests

    Public Sub MainFormShowsItsPanelsAndTweaks()
        Dim f As MzUltimateTweaker.Form1 = ShowMainForm()
        Check.IsTrue(f.Visible, "the main form is shown")
        Check.Equal("Gartalin Ultimate Tweaker", f.Text, "caption")
        For Each panel As Control In New Control() {f.SysPanel, f.PerfPanel, f.ServicesPanel, f.VisPanel}
            Check.IsTrue(f.KryptonPanel3.Controls.Contains(panel), panel.Name & " on the form")
        Next
        Check.IsTrue(f.GroupBox13.Controls.Contains(f.kryptoncheckbox108), "start-up tweaks in their group")
        Check.Equal("Windows Tweaks II", f.GroupBox21.Text, "group caption")
        Check.IsTrue(f.kryptoncheckbox10.Text.Length > 0, "tweak captions drawn")
    End Sub
End Module
