Imports System.ServiceProcess
Imports WindowsApplication1.cls_SelneTec
Imports Microsoft.Win32
Imports WindowsApplication1.AdvancedTrayMenu

Namespace WindowsApplication1
Partial Public Class Form1

    '==============================
    'Вкладка Быстродействие
    '==============================

#Region "Вкладка Быстродействие"
#Region "Практика решения проблем загрузки"
    ''' <summary>
    ''' Writes EnablePrefetcher from the checkbox and ComboBox8 together. Unchecked always writes 0.
    ''' Checked maps index 0, 1 and 2 to 1, 2 and 3. Any other index, including -1 when nothing is
    ''' selected, writes nothing.
    ''' </summary>
    Private Sub CheckBox3_Prefetch(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Every registry write in this form happens only while chekakia is True. When it is False,
        ' a handler changes only control state.
        If chekakia = True Then

            If CheckBox3.Checked = True Then

                If ComboBox8.SelectedIndex = (0) Then

                    ' The string is converted to a decimal DWORD, so "1" stores the number 1. Text
                    ' that is not a number makes SetValue throw ArgumentException.
                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "1", RegistryValueKind.DWord)


                ElseIf ComboBox8.SelectedIndex = (1) Then

                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "2", RegistryValueKind.DWord)


                ElseIf ComboBox8.SelectedIndex = (2) Then

                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "3", RegistryValueKind.DWord)

                End If
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the same registry value, with the same index mapping, as CheckBox3_Prefetch, so
    ''' either control can change the value.
    ''' </summary>
    Private Sub ComboBox8_PrefetchOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

        If ComboBox8.SelectedIndex = 0 Then
            ComboBox8.Text = "Application Launch"
        ElseIf ComboBox2.SelectedIndex = 1 Then
            TextBox8.Text = "Boot"
        ElseIf ComboBox2.SelectedIndex = 2 Then
            CheckBox10.Checked = True
            TextBox1.Text = "Application Launch & Boot"
        End If

        ' Nothing is written while CheckBox3 is unchecked, except the 0 that marks prefetch as
        ' off.
        If chekakia = True Then

            If CheckBox3.Checked = True Then

                If ComboBox8.SelectedIndex = (0) Then

                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "1", RegistryValueKind.DWord)

                ElseIf ComboBox8.SelectedIndex = (1) Then

                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "2", RegistryValueKind.DWord)

                ElseIf ComboBox8.SelectedIndex = (2) Then

                    My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                    "EnablePrefetcher", "3", RegistryValueKind.DWord)

                End If
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters",
                "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Without a RegistryValueKind, a string value is stored as REG_SZ, so this writes the text
    ''' "yes" or "no", not a number.
    ''' </summary>
    Private Sub CheckBox9_16bitApp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If chekakia = True Then
            If CheckBox9.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW",
                "DefaultSeparateVDM", "yes")
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW",
                "DefaultSeparateVDM", "no")
            End If
        End If
    End Sub

    Private Sub CheckBox18_UltraDMA(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox18.Checked = True Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000",
                       "EnableUDMA66", "1", RegistryValueKind.DWord)
            Else
                ' OpenSubKey is called with True to get a writable key. DeleteValue with False
                ' does not throw if the value is already absent.
                Using MyKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", True)
                    MyKey.DeleteValue("EnableUDMA66", False) 'Получаем значение по умолчанию (0) 
                End Using
            End If
        End If
    End Sub

    Private Sub CheckBox21_Cmos(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox21.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl",
                "IRQ8Priority", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl",
                 "IRQ8Priority", "0", RegistryValueKind.DWord)

                ' The value has just been written as 0, so it exists when it is deleted here. The
                ' setting ends up absent rather than 0.
                Using MyKey = My.Computer.Registry.LocalMachine.OpenSubKey(
               "SYSTEM\CurrentControlSet\Control\PriorityControl", True)

                    MyKey.DeleteValue("IRQ8Priority", False)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' ComboBox6 is enabled or disabled here even while chekakia is False. Only the registry write
    ''' depends on it.
    ''' </summary>
    Private Sub CheckBox30_MFT(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            ComboBox6.Enabled = True
        Else
            ComboBox6.Enabled = False
        End If

        If chekakia = True Then
            If CheckBox30.Checked = True Then
                ' mft is only ever set to a value from 1 through 4 by ComboBox6_MFTOptions. The 1
                ' in the else branch covers the case where mft was never set.
                If mft > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                   "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                  "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                ' Unchecking writes 1 rather than deleting the value, so NtfsMftZoneReservation is
                ' always present after this handler runs with chekakia True.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 to 3 maps to mft 1 to 4. Any other index, including -1, falls back to 1. For
    ''' example, index 2 gives mft 3.
    ''' </summary>
    Private Sub ComboBox6_MFTOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex = (0) Then

            mft = 1

        ElseIf ComboBox6.SelectedIndex = (1) Then

            mft = 2

        ElseIf ComboBox6.SelectedIndex = (2) Then

            mft = 3

        ElseIf ComboBox6.SelectedIndex = (3) Then

            mft = 4
        Else
            mft = 1
        End If
        If chekakia = True Then
            If CheckBox30.Checked = True Then
                If mft > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                   "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                  "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checking the box loads secl2 into TextBox2. That assignment raises TextBox2_CpuText, so the
    ''' registry may be written twice for one click.
    ''' </summary>
    Private Sub CheckBox17_CpuL2(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged

        If CheckBox17.Checked = True Then
            TextBox2.Enabled = True
            ComboBox1.Enabled = True
            TextBox2.Text = secl2
        Else
            TextBox2.Enabled = False
            ComboBox1.Enabled = False
        End If

        If chekakia = True Then
            If CheckBox17.Checked = True Then
                ' An empty TextBox2 writes 0 instead of passing "" to SetValue, which cannot
                ' convert an empty string to a DWORD.
                If TextBox2.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                                                  "SecondLevelDataCache", "0", RegistryValueKind.DWord)
                Else
                    ' TextBox2 is free text. Anything that does not parse as a decimal integer
                    ' makes SetValue throw ArgumentException.
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                       "SecondLevelDataCache", TextBox2.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                        "SecondLevelDataCache", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub

    ''' <summary>
    ''' This handler writes nothing to the registry itself. Assigning TextBox2.Text raises
    ''' TextBox2_CpuText, and changing CheckBox17.Checked raises CheckBox17_CpuL2, and those two do
    ''' the writing.
    ''' </summary>
    Private Sub ComboBox1_CpuOpt(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            ' The integer is converted to its decimal text, so TextBox2 shows "128" and
            ' SecondLevelDataCache later receives 128.
            TextBox2.Text = 128
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 1 Then
            TextBox2.Text = 128
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 2 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 3 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 4 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 5 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 6 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 7 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 8 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 9 Then
            CheckBox17.Checked = True
            TextBox2.Text = 2048
        ElseIf ComboBox1.SelectedIndex = 10 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 11 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 12 Then
            TextBox2.Text = 4096
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 13 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 14 Then
            TextBox2.Text = 4096
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 15 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 16 Then
            TextBox2.Text = 4096
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 17 Then
            TextBox2.Text = 4096
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 18 Then
            TextBox2.Text = 8192
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 19 Then
            TextBox2.Text = 8192
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 20 Then
            TextBox2.Text = 8192
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 21 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 22 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 23 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 24 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 25 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 26 Then
            TextBox2.Text = 64
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 27 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 28 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 29 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 30 Then
            TextBox2.Text = 256
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 31 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 32 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 33 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 34 Then
            TextBox2.Text = 512
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 35 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 36 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 37 Then
            TextBox2.Text = 1024
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 38 Then
            TextBox2.Text = 2048
            CheckBox17.Checked = True
        ElseIf ComboBox1.SelectedIndex = 39 Then
            TextBox2.Text = 1024
        Else
            ' An index outside 0 to 39, including -1, clears the text. If CheckBox17 is checked,
            ' that makes TextBox2_CpuText write 0.
            TextBox2.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs on every keystroke, so each partial entry is written as it is typed. For example,
    ''' typing 512 writes 5, then 51, then 512.
    ''' </summary>
    Private Sub TextBox2_CpuText(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If chekakia = True Then
            If CheckBox17.Checked = True Then

                If TextBox2.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                        "SecondLevelDataCache", "0", RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                      "SecondLevelDataCache", TextBox2.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", _
                        "SecondLevelDataCache", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
#Region "Parametrs Cpu"
    ''' <summary>
    ''' The four radio buttons share Win32PrioritySeparation. CheckedChanged fires on both the
    ''' button losing the check and the one gaining it, so only the button that becomes checked
    ''' writes.
    ''' </summary>
    Private Sub RadioButton1_FBSame(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If chekakia = True Then
            If RadioButton1.Checked = True Then
                ' The string is converted as decimal, so "40" in the handler below stores 40, not
                ' hexadecimal 0x40.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub RadioButton2_BMore(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If chekakia = True Then
            If RadioButton2.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "40", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub RadioButton10_Fmore(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If chekakia = True Then
            If RadioButton10.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "24", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    Private Sub RadioButton3_FBest(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If chekakia = True Then
            If RadioButton3.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "Win32PrioritySeparation", "38", RegistryValueKind.DWord)
            End If
        End If
    End Sub
#End Region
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
        If chekakia = True Then
            If Val(TextBox3.Text) > 0 Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "Prefetch", TextBox3.Text, RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "Prefetch", "0", RegistryValueKind.DWord)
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
        If chekakia = True Then
            If Val(TextBox4.Text) > 0 Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "CacheSize", TextBox4.Text, RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem\CDFS",
                "CacheSize", "0", RegistryValueKind.DWord)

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
    Private Sub CheckBox8_BootOptim(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox8.Checked = True Then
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

    Private Sub CheckBox16_HDDidle(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox16.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout",
                "EnableAutoLayout", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout",
                "EnableAutoLayout", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub


#End Region


    '==========================
    '	Вкладка Отображение
    '==========================

    Private Sub CheckBox46_ClearType(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ClearType is applied to both the current user and HKEY_USERS\.DEFAULT, so the two
        ' profiles always get the same pair of values.
        If chekakia = True Then
            If CheckBox46.Checked = True Then



                ' FontSmoothing is written as a string and FontSmoothingType as a DWORD. Each
                ' keeps its own value kind in both branches.
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothing", "2")

                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothingType", "2", RegistryValueKind.DWord)

                ' HKEY_USERS\.DEFAULT is the default profile, not the signed-in user's. Writing
                ' under it needs administrator rights, as the HKEY_LOCAL_MACHINE writes here do.
                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothing", "2")

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothingType", "2", RegistryValueKind.DWord)



            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothing", "1")

                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Control Panel\Desktop",
                "FontSmoothingType", "1", RegistryValueKind.DWord)

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothing", "1")

                My.Computer.Registry.SetValue(
                "HKEY_USERS\.DEFAULT\Control Panel\Desktop",
                "FontSmoothingType", "1", RegistryValueKind.DWord)

            End If
        End If
    End Sub

    '==========================
    '	Вкладка Моментальная загрузка
    '==========================

    Private Sub CheckBox15_RebootCrash(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox15.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl",
                "AutoReboot", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl",
                "AutoReboot", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checked writes 1 under the Policies\Explorer key, which turns the low-disk warning off. The
    ''' checkbox therefore means the warning is hidden, not shown.
    ''' </summary>
    Private Sub CheckBox13_LowMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox13.Checked = True Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                "NoLowDiskSpaceChecks", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                "NoLowDiskSpaceChecks", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The ElseIf condition is always true when reached, so every change writes either 1 or 0.
    ''' </summary>
    Private Sub CheckBox98_CdAutoplay(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox98.CheckedChanged
        If chekakia = True Then
            If CheckBox98.Checked = True Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom",
                    "AutoRun", "1", RegistryValueKind.DWord)
            ElseIf CheckBox98.Checked = False Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom",
                    "AutoRun", "0", RegistryValueKind.DWord)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Both values are inverted relative to the checkbox. Checked writes Beep "no" and Beeps "0",
    ''' so checked means beeps are off.
    ''' </summary>
    Private Sub CheckBox14_Beep(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox14.Checked = True Then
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
            If CheckBox14.Checked = True Then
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
    Private Sub CheckBox12_FastReboot(ByVal sender As Object, ByVal e As System.EventArgs)
        If chekakia = True Then
            If CheckBox12.Checked = True Then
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
