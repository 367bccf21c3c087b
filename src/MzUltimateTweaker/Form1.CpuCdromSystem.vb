Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' This handler writes nothing to the registry itself. Assigning TextBox2.Text raises
    ''' TextBox2_CpuText, and changing kryptoncheckbox17.Checked raises kryptoncheckbox17_CpuL2, and
    ''' those two do the writing.
    ''' </summary>
    Private Sub ComboBox1_CpuOpt(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Ticked before the size is set, since ticking loads secl2 into TextBox2.
        If ComboBox1.SelectedIndex >= 0 Then kryptoncheckbox17.Checked = True
        If ComboBox1.SelectedIndex = 0 Then
            ' The integer is converted to its decimal text, so TextBox2 shows "128" and
            ' SecondLevelDataCache later receives 128.
            TextBox2.Text = 128
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 1 Then
            TextBox2.Text = 128
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 2 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 3 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 4 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 5 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 6 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 7 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 8 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 9 Then
            kryptoncheckbox17.Checked = True
            TextBox2.Text = 2048
        ElseIf ComboBox1.SelectedIndex = 10 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 11 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 12 Then
            TextBox2.Text = 4096
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 13 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 14 Then
            TextBox2.Text = 4096
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 15 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 16 Then
            TextBox2.Text = 4096
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 17 Then
            TextBox2.Text = 4096
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 18 Then
            TextBox2.Text = 8192
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 19 Then
            TextBox2.Text = 8192
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 20 Then
            TextBox2.Text = 8192
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 21 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 22 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 23 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 24 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 25 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 26 Then
            TextBox2.Text = 64
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 27 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 28 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 29 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 30 Then
            TextBox2.Text = 256
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 31 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 32 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 33 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 34 Then
            TextBox2.Text = 512
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 35 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 36 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 37 Then
            TextBox2.Text = 1024
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 38 Then
            TextBox2.Text = 2048
            kryptoncheckbox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 39 Then
            TextBox2.Text = 1024
        Else
            ' An index outside 0 to 39, including -1, clears the text. If kryptoncheckbox17 is
            ' checked, that makes TextBox2_CpuText write 0.
            TextBox2.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs on every keystroke, so each partial entry is written as it is typed. For example,
    ''' typing 512 writes 5, then 51, then 512. Text that is no 32-bit integer is not written.
    ''' </summary>
    Private Sub TextBox2_CpuText(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If settingsLoaded = True Then
            If kryptoncheckbox17.Checked = True Then

                If TextBox2.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                        "SecondLevelDataCache", "0", Microsoft.Win32.RegistryValueKind.DWord)
                ElseIf Integer.TryParse(TextBox2.Text, Nothing) Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                      "SecondLevelDataCache", TextBox2.Text, Microsoft.Win32.RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                        "SecondLevelDataCache", "0", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub
#Region "Parametrs Cpu"
    ''' <summary>
    ''' The four radio buttons share Win32PrioritySeparation. CheckedChanged fires on both the
    ''' button losing the check and the one gaining it, so only the button that becomes checked
    ''' writes.
    ''' </summary>
    Private Sub kryptonradiobutton1_FBSame(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptonradiobutton1.CheckedChanged
        If settingsLoaded = True Then
            If kryptonradiobutton1.Checked = True Then
                ' The string is converted as decimal, so "40" in the handler below stores 40, not
                ' hexadecimal 0x40.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "2", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub kryptonradiobutton2_BMore(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptonradiobutton2.CheckedChanged
        If settingsLoaded = True Then
            If kryptonradiobutton2.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "40", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub kryptonradiobutton10_Fmore(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptonradiobutton10.CheckedChanged
        If settingsLoaded = True Then
            If kryptonradiobutton10.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "24", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub kryptonradiobutton3_FBest(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptonradiobutton3.CheckedChanged
        If settingsLoaded = True Then
            If kryptonradiobutton3.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "38", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub
#End Region

    '==============================
    'Вкладка CDROM
    '==============================

#Region "Вкладка CDROM"

    ''' <summary>
    ''' Val returns 0 for empty or non-numeric text, and negative numbers are also not above 0. All
    ''' of these take the else branch, which removes Prefetch.
    ''' </summary>
    Private Sub TextBox3_CDPrefetch(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If settingsLoaded = True Then
            If Val(TextBox3.Text) > 0 Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "Prefetch", TextBox3.Text, Microsoft.Win32.RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "Prefetch", "0", Microsoft.Win32.RegistryValueKind.DWord)
                ' The value is written as 0 just before this, so the CDFS key exists when
                ' OpenSubKey runs. The setting ends up absent rather than 0.
                Using My_Key = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\Control\FileSystem\CDFS", True)
                    My_Key.DeleteValue(
                    "Prefetch", False)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextBox3_CDPrefetch, applied to CacheSize. A positive number is stored as
    ''' typed, and anything else leaves the value absent.
    ''' </summary>
    Private Sub TextBox4_CdCache(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If settingsLoaded = True Then
            If Val(TextBox4.Text) > 0 Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "CacheSize", TextBox4.Text, Microsoft.Win32.RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "CacheSize", "0", Microsoft.Win32.RegistryValueKind.DWord)

                ' SetValue above creates the key if needed, so OpenSubKey finds it here.
                ' DeleteValue with False does not throw if CacheSize is missing.
                Using My_Key = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\Control\FileSystem\CDFS", True)
                    My_Key.DeleteValue(
                    "CacheSize", False)
                End Using
            End If
        End If
    End Sub
#End Region

    '==========================
    ' Вкладка Система
    '==========================

#Region "Вкладка Система"
#Region "System Tray"

    ''' <summary>
    ''' Enable is stored as the REG_SZ text "Y" or "N", not as a DWORD.
    ''' </summary>
    Private Sub kryptoncheckbox8_BootOptim(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox8.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox8.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction",
                "Enable", "Y")
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction",
                "Enable", "N")
            End If
        End If
    End Sub

    Private Sub kryptoncheckbox16_HDDidle(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox16.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox16.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout",
                "EnableAutoLayout", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout",
                "EnableAutoLayout", "0", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub


#End Region


    '==========================
    '	Вкладка Отображение
    '==========================

    Private Sub kryptoncheckbox46_ClearType(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox46.CheckedChanged
        ' ClearType is applied to both the current user and HKEY_USERS\.DEFAULT, so the two
        ' profiles always get the same pair of values.
        If settingsLoaded = True Then
            If kryptoncheckbox46.Checked = True Then



                ' FontSmoothing is written as a string and FontSmoothingType as a DWORD. Each
                ' keeps its own value kind in both branches.
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothing", "2")

                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothingType", "2", Microsoft.Win32.RegistryValueKind.DWord)

                ' HKEY_USERS\.DEFAULT is the default profile, not the signed-in user's. Writing
                ' under it needs administrator rights, as the HKEY_LOCAL_MACHINE writes here do.
                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothing", "2")

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothingType", "2", Microsoft.Win32.RegistryValueKind.DWord)



            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothing", "1")

                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothingType", "1", Microsoft.Win32.RegistryValueKind.DWord)

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothing", "1")

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothingType", "1", Microsoft.Win32.RegistryValueKind.DWord)

            End If
        End If
    End Sub

    '==========================
    '	Вкладка Моментальная загрузка
    '==========================

    Private Sub kryptoncheckbox15_RebootCrash(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox15.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox15.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl",
                "AutoReboot", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl",
                "AutoReboot", "0", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checked writes 1 under the Policies\Explorer key, which turns the low-disk warning off. The
    ''' checkbox therefore means the warning is hidden, not shown.
    ''' </summary>
    Private Sub kryptoncheckbox13_LowMessage(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox13.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox13.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                "NoLowDiskSpaceChecks", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                "NoLowDiskSpaceChecks", "0", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The ElseIf condition is always true when reached, so every change writes either 1 or 0.
    ''' </summary>
    Private Sub kryptoncheckbox98_CdAutoplay(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox98.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox98.Checked = True Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom",
                    "AutoRun", "1", Microsoft.Win32.RegistryValueKind.DWord)
            ElseIf kryptoncheckbox98.Checked = False Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom",
                    "AutoRun", "0", Microsoft.Win32.RegistryValueKind.DWord)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Both values are inverted relative to the checkbox. Checked writes Beep "no" and Beeps "0",
    ''' so checked means beeps are off.
    ''' </summary>
    Private Sub kryptoncheckbox14_Beep(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox14.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox14.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Sound",
                "Beep", "no")
            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Sound",
                "Beep", "yes")
            End If
            ' Beeps is written as the REG_SZ text "0" or "1", matching Beep, which is also a
            ' string.
            If kryptoncheckbox14.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Sound",
                "Beeps", "0")
            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Sound",
                "Beeps", "1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnableQuickReboot is stored as the REG_SZ text "1" or "0", because no value kind is given.
    ''' </summary>
    Private Sub kryptoncheckbox12_FastReboot(ByVal sender As Object, ByVal e As System.EventArgs) Handles kryptoncheckbox12.CheckedChanged
        If settingsLoaded = True Then
            If kryptoncheckbox12.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon",
                "EnableQuickReboot", "1")
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon",
                "EnableQuickReboot", "0")
            End If
        End If
    End Sub

#End Region
End Class
End Namespace
