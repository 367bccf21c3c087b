Imports MzUltimateTweaker

' The buttons, toggles and links of the main form (Form1.vb), driven as a user would.
Module MainFormMembersTests

    ''' <summary>
    ''' The program's own settings key. Reads from it pass False as the fallback, so a missing
    ''' UserName reads as unticked.
    ''' </summary>
    Const ProgramKey As String = "HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\MzUltimateTweaker"

    ''' <summary>
    ''' The first click is expected to check the button, so this assumes the form opens with it
    ''' unchecked. Two clicks bring it back to that state. GroupBox21 must stay visible, because
    ''' this toggle shows and hides only the start-up and shutdown groups.
    ''' </summary>
    Public Sub ViewToggleShowsAndHidesItsGroups()
        Dim f As Form1 = ShowMainForm()
        f.KryptonCheckButton1.PerformClick()
        Check.IsTrue(f.KryptonCheckButton1.Checked AndAlso f.GroupBox13.Visible AndAlso f.GroupBox14.Visible, "StartUp - Shutdown shown")
        f.KryptonCheckButton1.PerformClick()
        Check.IsTrue(Not f.GroupBox13.Visible AndAlso Not f.GroupBox14.Visible, "StartUp - Shutdown hidden")
        Check.IsTrue(f.GroupBox21.Visible, "Windows Tweaks II untouched")
    End Sub

    ''' <summary>
    ''' Each reset button is clicked while ClosingDialogs closes the boxes it raises. The test needs
    ''' at least one box, because All is True on an empty list and a click that showed nothing would
    ''' otherwise pass.
    ''' </summary>
    Public Sub ResetButtonsRefuseWithoutAuthenticationKey()
        Dim f As Form1 = ShowMainForm()
        For Each button As Button In New Button() {f.KryptonButton2, f.KryptonButton3, f.KryptonButton5}
            ' AddressOf binds the current loop button into an Action, and ClosingDialogs runs it
            ' with its closing timer already started.
            Dim boxes As List(Of String) = ClosingDialogs(AddressOf button.PerformClick)
            Check.IsTrue(boxes.Count > 0 AndAlso boxes.All(Function(c) c = "Failed to retrieve the authentication key..."), button.Name & " warns: " & String.Join(", ", boxes))
        Next
    End Sub

    ''' <summary>
    ''' The stored UserName flag is read first so both clicks are judged against it. If it starts
    ''' False, the first click must store True and Autologon 1, and the second must restore False
    ''' and 0. If it starts True, the expected values are the mirror image.
    ''' </summary>
    Public Sub AutomaticLoginRunsRegAndKeepsItsState()
        Dim f As Form1 = ShowMainForm()
        Dim key As String = "HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System"
        Dim first As Boolean = CBool(Registry.GetValue(ProgramKey, "UserName", False))
        f.KryptonButton1.PerformClick()
        Check.Equal(Not first, CBool(Registry.GetValue(ProgramKey, "UserName", False)), "UserName kept")
        ' Autologon is written by a separate reg process, so it is polled through WaitForValue.
        ' That reads in a fresh application domain; a plain Registry.GetValue here would not see
        ' the other process's write.
        Check.Equal(If(first, 0, 1), WaitForValue(key, "Autologon", If(first, 0, 1)), "Autologon written by reg")
        f.KryptonButton1.PerformClick()
        Check.Equal(If(first, 1, 0), WaitForValue(key, "Autologon", If(first, 1, 0)), "Autologon written back")
        Check.Equal(first, CBool(Registry.GetValue(ProgramKey, "UserName", False)), "UserName kept")
    End Sub

    Public Sub SavedSettingIsWrittenAndReadBackOnLoad()
        Dim advanced As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
        Dim f As Form1 = ShowMainForm()
        ' Flipping the box instead of setting it makes the change event fire whatever the starting
        ' state was. The registry must then hold 1 if the box is now ticked and 0 if it is not.
        f.kryptoncheckbox114.Checked = Not f.kryptoncheckbox114.Checked
        Dim saved As Boolean = f.kryptoncheckbox114.Checked
        Check.Equal(If(saved, 1, 0), Registry.GetValue(advanced, "SeparateProcess", Nothing), "SeparateProcess")
        f.kryptoncheckbox117.Checked = True
        ' Logging is compared as the string "0", so a stored Integer 0 would fail Object.Equals.
        Check.Equal("0", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "Logging", Nothing), "WMI logging off")
        ' A second form runs the load path to read both settings back. The first form stays open
        ' until the runner disposes every open form after the test.
        Dim again As Form1 = ShowMainForm()
        Check.Equal(saved, again.kryptoncheckbox114.Checked, "folder windows box after restart")
        Check.IsTrue(again.kryptoncheckbox117.Checked, "WMI box after restart")
    End Sub

    Public Sub TweaksLinkBringsItsPanelToTheFrontAndOpensTheBrowserForm()
        Dim f As Form1 = ShowMainForm()
        Dim windows As List(Of String) = ClosingDialogs(AddressOf f.KryptonLinkLabel5.PerformClick)
        ' Exactly one modal caption is expected; a second window would make the joined text
        ' differ.
        Check.Equal("Gartalin Web Browser", String.Join(", ", windows), "browser form opened and closed")
        ' In a Controls collection, child index 0 is the front of the z-order. IntBoost must sit
        ' at 0 and every other panel at a larger index.
        Check.Equal(0, f.KryptonPanel3.Controls.GetChildIndex(f.IntBoost), "Internet Booster panel in front")
        For Each panel As Control In New Control() {f.SysPanel, f.PerfPanel, f.ServicesPanel, f.VisPanel, f.IntExp, f.MozFirefox, f.WMP, f.OneClickT}
            Check.IsTrue(f.KryptonPanel3.Controls.GetChildIndex(panel) > 0, panel.Name & " behind it")
        Next
    End Sub

    Public Sub StartupOptimizerWritesItsSettingsAndReports()
        Dim prefetch As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters"
        ' Seeding 0 means that reading 3 afterwards can only come from the button.
        Registry.SetValue(prefetch, "EnablePrefetcher", 0)
        Dim f As Form1 = ShowMainForm()
        f.KryptonButton6.PerformClick()
        Check.Equal(3, Registry.GetValue(prefetch, "EnablePrefetcher", Nothing), "EnablePrefetcher")
        Check.Equal("Y", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", Nothing), "boot optimize")
        ' The report must end with the line and its CRLF, so the message is the last one appended.
        Check.IsTrue(f.ToolStripStatusLabel1.Text.EndsWith("Windows start-up optimized" & vbCrLf), "report: " & f.ToolStripStatusLabel1.Text)
    End Sub

    Public Sub StartupOptimizerThreadHandsItsReportBack()
        ' Seeding 20000 means that reading 2000 afterwards can only come from the button.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout", "20000")
        Dim f As Form1 = ShowMainForm()
        f.KryptonButton4.PerformClick()
        Dim until As Date = Now.AddSeconds(10)
        ' The report comes back from another thread, so messages are pumped for up to 10 seconds.
        ' Without DoEvents, a report handed to the UI thread would never reach the label.
        While Not f.ToolStripStatusLabel1.Text.Contains("optimized") AndAlso Now < until
            Application.DoEvents()
        End While
        Check.IsTrue(f.ToolStripStatusLabel1.Text.Contains("Services shutdown wait set to 2000 msec"), "report: " & f.ToolStripStatusLabel1.Text)
        Check.Equal("2000", Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout", Nothing), "performance setting")
        ' After this button the views are expected to be collapsed, including GroupBox21, which
        ' the toggle test leaves visible.
        Check.IsTrue(Not f.KryptonCheckButton1.Checked AndAlso Not f.GroupBox13.Visible AndAlso Not f.GroupBox21.Visible, "views hidden")
    End Sub

    ''' <summary>
    ''' Polls every 200 ms for up to 20 seconds, then returns a final read. On timeout, the caller's
    ''' Check.Equal therefore reports the value actually stored. The comparison is Object.Equals, so
    ''' types must match too: an Integer 1 never equals a string "1".
    ''' </summary>
    Function WaitForValue(ByVal key As String, ByVal name As String, ByVal expected As Object) As Object
        Dim until As Date = Now.AddSeconds(20)
        While Not Object.Equals(StoredValue(key, name), expected) AndAlso Now < until
            Threading.Thread.Sleep(200)
        End While
        Return StoredValue(key, name)
    End Function
End Module
