Imports MzUltimateTweaker

' The tweaks of the System, Visual and Performance panels (Form1.SystemVisual.vb), driven as a user would.
Module SystemVisualTests

    Public Sub ClearPagefileIsWrittenBothWays()
        Dim key As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
        Dim f As Form1 = ShowMainForm()
        ' Both directions are checked, since unticking must write 0 and not delete the value.
        f.kryptoncheckbox7.Checked = True
        Check.Equal(1, Registry.GetValue(key, "ClearPageFileAtShutdown", Nothing), "ticked")
        f.kryptoncheckbox7.Checked = False
        Check.Equal(0, Registry.GetValue(key, "ClearPageFileAtShutdown", Nothing), "unticked")
    End Sub

    Public Sub CheckDiskTimeComesFromItsTrackBarInSeconds()
        Dim key As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager"
        Dim f As Form1 = ShowMainForm()
        ' The track bar is set before the box is ticked, so the tick picks up its value 3 and
        ' stores it unchanged as seconds. Unticking writes 10 whatever the bar shows.
        f.TrackBar2.Value = 3
        f.kryptoncheckbox103.Checked = True
        Check.Equal(3, Registry.GetValue(key, "AutoChkTimeout", Nothing), "ticked")
        f.kryptoncheckbox103.Checked = False
        Check.Equal(10, Registry.GetValue(key, "AutoChkTimeout", Nothing), "Windows default")
    End Sub

    Public Sub ControlPanelRadioPairWritesTheCheckedOne()
        Dim key As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
        Dim f As Form1 = ShowMainForm()
        ' Checking one radio button of the pair unchecks the other. The stored value must follow
        ' the one checked last: 2 after the first button, 1 after the second.
        f.kryptonradiobutton8.Checked = True
        Check.Equal(2, Registry.GetValue(key, "Start_ShowControlPanel", Nothing), "as a menu")
        f.kryptonradiobutton9.Checked = True
        Check.Equal(1, Registry.GetValue(key, "Start_ShowControlPanel", Nothing), "as a link")
    End Sub

    Public Sub CdPresetsAreWrittenThroughTheirTextBoxes()
        Dim f As Form1 = ShowMainForm()
        ' Index 3 in both combos must write 16384 and 65535 through their text boxes. Going back
        ' to index 0 must leave Prefetch absent, so GetValue returns the Nothing default passed
        ' in.
        f.ComboBox3.SelectedIndex = 3
        f.ComboBox4.SelectedIndex = 3
        Dim cdfs As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS"
        Check.Equal(16384, Registry.GetValue(cdfs, "Prefetch", Nothing), "prefetch size")
        Check.Equal(65535, Registry.GetValue(cdfs, "CacheSize", Nothing), "cache size")
        f.ComboBox3.SelectedIndex = 0
        Check.Equal(Nothing, Registry.GetValue(cdfs, "Prefetch", Nothing), "Windows default")
    End Sub
End Module
