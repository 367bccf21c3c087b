' Event handlers for a performance tab turn checkbox, combo box and text box states into registry
' values under HKEY_LOCAL_MACHINE. They cover the prefetch mode, separate VDMs for 16-bit
' applications, UDMA66, IRQ8 priority, MFT zone reservation and the second-level data cache.
' Paired controls share one rule: a checkbox decides whether the feature is on, and its companion
' control picks the value. Both handlers of a pair compute the same value, so whichever control
' changes last writes the current combination. The mft and secl2 fields carry values into these
' handlers.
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
    ''' While checked, ComboBox8 index 0, 1 or 2 becomes EnablePrefetcher 1, 2 or 3, so index 2
    ''' writes 3; unchecked always writes 0.
    ''' </summary>
    Private Sub CheckBox3_Prefetch(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Every registry write in this form happens only while settingsLoaded is True. When it is False,
        ' a handler changes only control state.
        If settingsLoaded = True Then

            If CheckBox3.Checked = True Then

                ' If no item is selected (index -1), none of these branches matches and nothing is
                ' written even though the box is checked.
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

    ''' <summary>
    ''' Relabels the combo box to match the selected index, then repeats the CheckBox3 write logic.
    ''' Changing the mode while checked updates the registry at once, and changing it while
    ''' unchecked just rewrites 0.
    ''' </summary>
    Private Sub ComboBox8_PrefetchOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

        If ComboBox8.SelectedIndex = 0 Then
            ComboBox8.Text = "Application Launch"
        ElseIf ComboBox8.SelectedIndex = 1 Then
            ComboBox8.Text = "Boot"
        ElseIf ComboBox8.SelectedIndex = 2 Then
            ComboBox8.Text = "Application Launch & Boot"
        End If

        ' The relabelling above runs even during loading, and only the registry write waits for
        ' settingsLoaded.
        If settingsLoaded = True Then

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
    ''' No RegistryValueKind is given, so SetValue stores "yes" or "no" as a string value, unlike
    ''' the DWord writes elsewhere in this tab.
    ''' </summary>
    Private Sub CheckBox9_16bitApp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If settingsLoaded = True Then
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

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' Checked writes EnableUDMA66 = 1 under the 0000 instance of that device class key.
    ''' </summary>
    Private Sub CheckBox18_UltraDMA(ByVal sender As Object, ByVal e As System.EventArgs)
        If settingsLoaded = True Then
            If CheckBox18.Checked = True Then
                My.Computer.Registry.SetValue(
                    "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000",
                       "EnableUDMA66", "1", RegistryValueKind.DWord)
            Else
                ' Unchecking removes the value instead of writing 0. The Nothing check skips a
                ' missing key, and DeleteValue with False does not throw when the value is already
                ' absent.
                Using MyKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", True)
                    If MyKey IsNot Nothing Then MyKey.DeleteValue("EnableUDMA66", False) 'Получаем значение по умолчанию (0) 
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like the UDMA handler, this has no Handles clause. Checked sets IRQ8Priority to 1.
    ''' </summary>
    Private Sub CheckBox21_Cmos(ByVal sender As Object, ByVal e As System.EventArgs)
        If settingsLoaded = True Then
            If CheckBox21.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl",
                "IRQ8Priority", "1", RegistryValueKind.DWord)
            Else
                ' The 0 written here is deleted at once below, so the net result of unchecking is
                ' that the value is absent. The write also ensures the key exists, because
                ' SetValue creates missing keys, so OpenSubKey below does not return Nothing.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl",
                 "IRQ8Priority", "0", RegistryValueKind.DWord)

                Using MyKey = My.Computer.Registry.LocalMachine.OpenSubKey(
               "SYSTEM\CurrentControlSet\Control\PriorityControl", True)

                    MyKey.DeleteValue("IRQ8Priority", False)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' ComboBox6 is enabled or disabled here even while settingsLoaded is False. Only the registry write
    ''' depends on it.
    ''' </summary>
    Private Sub CheckBox30_MFT(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            ComboBox6.Enabled = True
        Else
            ComboBox6.Enabled = False
        End If

        If settingsLoaded = True Then
            If CheckBox30.Checked = True Then
                ' mft is set only by ComboBox6's handler. If it is still not above zero, for
                ' example before any selection, the fallback writes 1.
                If mft > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                   "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                  "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                ' Unchecking writes 1 rather than deleting the value, so NtfsMftZoneReservation is
                ' always present after this handler runs with settingsLoaded True.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", _
                                "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps ComboBox6 index 0..3 to mft 1..4; any other index, such as -1 for no selection, gives
    ''' 1. For example, index 3 gives 4. So after this handler mft is always between 1 and 4.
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
        ' Same write rule as CheckBox30_MFT, so selecting a new size while checked applies it
        ' immediately.
        If settingsLoaded = True Then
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
    ''' Checking the box enables TextBox2 and ComboBox1 and reloads TextBox2 from secl2 each time,
    ''' replacing any text typed earlier. ComboBox1 is only enabled or disabled here; its selection
    ''' is not read.
    ''' </summary>
    Private Sub CheckBox17_CpuL2(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged

        If CheckBox17.Checked = True Then
            TextBox2.Enabled = True
            ComboBox1.Enabled = True
            ' This assignment runs before the settingsLoaded test. Its value is what gets written
            ' below when the box is checked after loading.
            TextBox2.Text = secl2
        Else
            TextBox2.Enabled = False
            ComboBox1.Enabled = False
        End If

        If settingsLoaded = True Then
            If CheckBox17.Checked = True Then
                ' An empty text box writes 0, the same value as unchecking. Otherwise the text
                ' itself is passed as the DWord value.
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

#End Region
End Class
End Namespace
