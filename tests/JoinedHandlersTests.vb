Imports MzUltimateTweaker

' The main form's tweak handlers joined to their controls (Form1.Performance.vb, Form1.CpuCdromSystem.vb), driven as a user would.
Module JoinedHandlersTests

    ''' <summary>
    ''' Full key names with the root spelled out, as Registry.GetValue and SetValue take them.
    ''' Memory is also the base of the PrefetchParameters subkey, and FileSystem of the CDFS subkey.
    ''' </summary>
    Const Memory As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Const FileSystem As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem"

    Public Sub PlainCheckboxesWriteTheirValues()
        Dim f As Form1 = ShowMainForm()
        ' Each row holds the box, the key, the value name, the value expected after ticking and
        ' the value expected after unticking. Some expect text and some expect integers: Dfrg's
        ' Enable is "Y"/"N", AutoReboot is 1/0 and EnableQuickReboot is "1"/"0".
        For Each b As Object() In {
            New Object() {f.kryptoncheckbox8, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "Y", "N"},
            New Object() {f.kryptoncheckbox16, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout", "EnableAutoLayout", 1, 0},
            New Object() {f.kryptoncheckbox46, "HKEY_CURRENT_USER\Control Panel\Desktop", "FontSmoothingType", 2, 1},
            New Object() {f.kryptoncheckbox15, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl", "AutoReboot", 1, 0},
            New Object() {f.kryptoncheckbox13, "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoLowDiskSpaceChecks", 1, 0},
            New Object() {f.kryptoncheckbox98, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom", "AutoRun", 1, 0},
            New Object() {f.kryptoncheckbox14, "HKEY_CURRENT_USER\Control Panel\Sound", "Beep", "no", "yes"},
            New Object() {f.kryptoncheckbox12, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "EnableQuickReboot", "1", "0"}}
            ' The row items are Objects, so this assignment and the GetValue arguments below
            ' depend on late conversion, which Option Strict Off allows.
            Dim box As CheckBox = b(0)
            ' Setting Checked in code raises CheckedChanged just as a click does, so the handler
            ' has already written the value when the next line reads it.
            box.Checked = True
            Check.Equal(b(3), Registry.GetValue(b(1), b(2), Nothing), box.Text & " ticked")
            ' Unticking is expected to write the opposite value, not to delete the value.
            box.Checked = False
            Check.Equal(b(4), Registry.GetValue(b(1), b(2), Nothing), box.Text & " unticked")
        Next
    End Sub

    Public Sub CachePresetTicksItsBoxAndWritesItsSize()
        Dim f As Form1 = ShowMainForm()
        ' Choosing entry 39 is expected both to tick the L2 box and to write 1024.
        f.ComboBox1.SelectedIndex = 39
        Check.IsTrue(f.kryptoncheckbox17.Checked, "L2 box ticked")
        Check.Equal(1024, Registry.GetValue(Memory, "SecondLevelDataCache", Nothing), "preset size")
        ' "512" is written first, then "512k", which is not a number. The test expects the earlier
        ' 512 to stay, so text that does not parse is skipped rather than written as 0.
        f.TextBox2.Text = "512"
        f.TextBox2.Text = "512k"
        Check.Equal(512, Registry.GetValue(Memory, "SecondLevelDataCache", Nothing), "typed size, kept for text that is no DWORD")
    End Sub

    Public Sub EmptyCacheSizeWritesZero()
        Dim f As Form1 = ShowMainForm()
        f.kryptoncheckbox17.Checked = True
        f.TextBox2.Text = "256"
        ' Empty text, unlike text that does not parse, is expected to write 0.
        f.TextBox2.Text = ""
        Check.Equal(0, Registry.GetValue(Memory, "SecondLevelDataCache", Nothing), "empty size")
    End Sub

    Public Sub PriorityRadioGroupWritesTheChosenOne()
        Dim f As Form1 = ShowMainForm()
        ' Each radio button is paired with the Win32PrioritySeparation value it should write.
        ' Checking one clears the others in its container, so only the latest choice is read back.
        For Each r As Object() In {New Object() {f.kryptonradiobutton2, 40}, New Object() {f.kryptonradiobutton10, 24}, New Object() {f.kryptonradiobutton3, 38}, New Object() {f.kryptonradiobutton1, 2}}
            Dim button As RadioButton = r(0)
            button.Checked = True
            Check.Equal(r(1), Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", Nothing), button.Text)
        Next
    End Sub

    Public Sub CdTextBoxesWriteOrRemoveTheirValues()
        Dim f As Form1 = ShowMainForm()
        f.TextBox3.Text = "32"
        f.TextBox4.Text = "16"
        Check.Equal(32, Registry.GetValue(FileSystem & "\CDFS", "Prefetch", Nothing), "prefetch")
        Check.Equal(16, Registry.GetValue(FileSystem & "\CDFS", "CacheSize", Nothing), "cache")
        ' An empty box and a "0" are both expected to delete their value, so GetValue then returns
        ' its default, Nothing.
        f.TextBox3.Text = ""
        f.TextBox4.Text = "0"
        Check.Equal(Nothing, Registry.GetValue(FileSystem & "\CDFS", "Prefetch", Nothing), "prefetch removed")
        Check.Equal(Nothing, Registry.GetValue(FileSystem & "\CDFS", "CacheSize", Nothing), "cache removed")
    End Sub

    Public Sub PresetCombosWriteTheirEntries()
        ' These seed values differ from what the combos should write, so each check proves a write
        ' took place rather than finding an old value.
        Registry.SetValue(Memory, "IOPageLockLimit", 0)
        Registry.SetValue(Memory & "\PrefetchParameters", "EnablePrefetcher", 0)
        Registry.SetValue(FileSystem, "NtfsMftZoneReservation", 1)
        Registry.SetValue(FileSystem, "ContigFileAllocSize", 0)
        Dim f As Form1 = ShowMainForm()
        f.ComboBox2.SelectedIndex = 1
        Check.Equal(16384, Registry.GetValue(Memory, "IOPageLockLimit", Nothing), "IO page limit")
        ' "16384x" is not a number, and 99999999999 is larger than Int32.MaxValue (2147483647), so
        ' neither fits a DWORD and 16384 is expected to stay.
        f.TextBox1.Text = "16384x"
        f.TextBox1.Text = "99999999999"
        Check.Equal(16384, Registry.GetValue(Memory, "IOPageLockLimit", Nothing), "IO page limit kept for text that is no DWORD")
        f.ComboBox5.SelectedIndex = 5
        Check.Equal(2048, Registry.GetValue(FileSystem, "ContigFileAllocSize", Nothing), "allocation size")
        ' The box is ticked before its combo is changed, so the combo's choice is expected to be
        ' written then.
        f.kryptoncheckbox3.Checked = True
        f.ComboBox8.SelectedIndex = 1
        Check.Equal(2, Registry.GetValue(Memory & "\PrefetchParameters", "EnablePrefetcher", Nothing), "prefetch")
        f.kryptoncheckbox30.Checked = True
        f.ComboBox6.SelectedIndex = 3
        Check.Equal(4, Registry.GetValue(FileSystem, "NtfsMftZoneReservation", Nothing), "MFT zone")
    End Sub

    Public Sub UdmaBoxUntickedWithoutItsDeviceKeyRemovesNothing()
        ' The path has no root because it is used with Registry.LocalMachine below; GetValue gets
        ' it with the HKEY_LOCAL_MACHINE prefix added.
        Const Udma As String = "SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000"
        Dim f As Form1 = ShowMainForm()
        f.kryptoncheckbox18.Checked = True
        Check.Equal(1, Registry.GetValue("HKEY_LOCAL_MACHINE\" & Udma, "EnableUDMA66", Nothing), "UDMA66 ticked")
        ' The device key is deleted before the box is unticked. OpenSubKey returning Nothing then
        ' shows that unticking did not create the key again.
        Registry.LocalMachine.DeleteSubKeyTree(Udma)
        f.kryptoncheckbox18.Checked = False
        Check.IsTrue(Registry.LocalMachine.OpenSubKey(Udma) Is Nothing, "no device key made")
    End Sub

    Public Sub NothingIsWrittenBeforeTheLoad()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl", "AutoReboot", 0)
        ' The form is built but never shown, so its Load has not run, and ticking now is expected
        ' to leave the seeded 0.
        Using f As New Form1()
            f.kryptoncheckbox15.Checked = True
            Check.Equal(0, Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl", "AutoReboot", Nothing), "AutoReboot before the load")
        End Using
    End Sub
End Module
