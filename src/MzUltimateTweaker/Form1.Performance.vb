' Maps the performance check boxes, combo boxes and text boxes on the form to values under
' HKEY_LOCAL_MACHINE, mostly in the Memory Management and FileSystem keys, and shows a first-run
' backup prompt. Each tweak handler first enables, disables or fills its dependent controls, then
' writes the value the controls now imply, but only while settingsLoaded is True. Paired controls
' share a value: picking a preset can tick its check box, whose own handler runs and writes before
' the combo's handler writes again. The fields mft, iopagelimit and secl2 carry values between
' handlers. Several tweaks write a value and then delete it when unticked, so the unticked state
' is an absent value.
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D


Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Holds the MFT zone reservation level as text, "1" to "4", set from the ComboBox6 selection;
    ''' it stays Nothing until a selection is made, and CDbl reads Nothing as 0.
    ''' </summary>
    Dim mft As String
    ''' <summary>
    ''' Copied into TextBox1 each time the IO page limit box is ticked, replacing whatever the box
    ''' held.
    ''' </summary>
    Dim iopagelimit As Integer
    ''' <summary>
    ''' Copied into TextBox2 each time the second level cache box is ticked; Nothing shows as an
    ''' empty box, which is then written as 0.
    ''' </summary>
    Dim secl2 As String
    ''' <summary>
    ''' While False, handlers still enable, disable and fill controls but write nothing to the
    ''' registry.
    ''' </summary>
    Dim settingsLoaded As Boolean

    ''' <summary>
    ''' Reads FormValue from ProgramKey and offers a registry backup only when it reads as 0; a
    ''' missing value yields the default "0", so a first run prompts. The marker "1" is written
    ''' after the Try block, so it is stored even when the read or the backup fails, and later runs
    ''' skip the prompt.
    ''' </summary>
    Private Sub FormMeShown() Handles Me.Shown
        'first time msgbox
        Try

            ' A stored value that CInt cannot convert, or any failure in the backup routine, lands
            ' in the empty Catch and is ignored.
            Dim count As Integer = CInt(My.Computer.Registry.GetValue(ProgramKey, "FormValue", "0"))
            If count = 0 Then
                If MsgBox("This is the first time you are running Gartalin Ultimate Tweaker. It is recommended to take a backup of your registry, before applying any tweaks to your computer. Do you like to take a backup now?", MsgBoxStyle.OkCancel, "Gartalin Registry Backup") = MsgBoxResult.Ok Then
                    'backup registry
                    KryptonLinkLabel20_RegBackup()
                End If
            End If
        Catch
        End Try

        'set a registry entry for firsttime msgbox check
        My.Computer.Registry.SetValue(ProgramKey, "FormValue", "1")
    End Sub
    ' ################################################
    ' ################################################
    ' ################################################

#Region " PAGES-AUTO IO OPTIONS "
    ''' <summary>
    ''' Ticking enables the preset combo and the text box and reloads iopagelimit into the text.
    ''' Because the box is already checked, a text change makes TextBox1's handler write that number
    ''' before this handler writes it again. Unticking stores 0.
    ''' </summary>
    Private Sub kryptoncheckbox10_IoPage() Handles kryptoncheckbox10.CheckedChanged 'Paging Executive IO Page Limit'
        If Me.kryptoncheckbox10.Checked Then
            Me.ComboBox2.Enabled = True
            Me.TextBox1.Enabled = True


            ' The Integer is converted to text, so an iopagelimit of 0 shows "0" rather than an
            ' empty box.
            Me.TextBox1.Text = iopagelimit

        Else
            Me.ComboBox2.Enabled = False
            Me.TextBox1.Enabled = False
        End If
        ' Registry writes happen only while settingsLoaded is True. The Enabled and Text changes above
        ' apply either way.
        If settingsLoaded Then
            ' The text goes to SetValue as a DWORD, so it has to convert to a 32-bit integer.
            If Me.kryptoncheckbox10.Checked Then
                If Me.TextBox1.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", Me.TextBox1.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps the preset index to a limit in TextBox1 and ticks the check box. Index 5 clears the
    ''' text for a custom entry, and any other index, such as -1 with no selection, changes neither
    ''' control. Example: index 2 sets "65536", which is written as DWORD 65536; index 5 leaves ""
    ''' and writes 0.
    ''' </summary>
    Private Sub ComboBox2_IoOptions() Handles ComboBox2.SelectedIndexChanged 'Paging Executive IO Page Limit'
        If Me.ComboBox2.SelectedIndex = 0 Then
            ' If the box was unticked, this fires its handler, which fills TextBox1 from
            ' iopagelimit. The preset assigned next overwrites that text and, when it differs,
            ' fires TextBox1's handler.
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = "4096"
        ElseIf Me.ComboBox2.SelectedIndex = 1 Then
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = "16384"
        ElseIf Me.ComboBox2.SelectedIndex = 2 Then
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = "65536"
        ElseIf Me.ComboBox2.SelectedIndex = 3 Then
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = "262144"
        ElseIf Me.ComboBox2.SelectedIndex = 4 Then
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = "393216"
        ElseIf Me.ComboBox2.SelectedIndex = 5 Then
            Me.kryptoncheckbox10.Checked = True
            Me.TextBox1.Text = ""
        End If
        ' Repeats the check box's write, so the final text reaches the registry even when the box
        ' was already ticked and its handler did not fire.
        If settingsLoaded Then
            If Me.kryptoncheckbox10.Checked Then
                If Me.TextBox1.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", Me.TextBox1.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same empty-means-0 rule as the checkbox and combo handlers, so typed edits reach
    ''' the registry only while the box is ticked. Text that is no 32-bit integer is not written.
    ''' </summary>
    Private Sub TextBox1_IoText() Handles TextBox1.TextChanged 'Paging Executive IO Page Limit'
        If settingsLoaded Then
            If Me.kryptoncheckbox10.Checked Then
                If Me.TextBox1.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                ElseIf Integer.TryParse(Me.TextBox1.Text, Nothing) Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", Me.TextBox1.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking only enables ComboBox5. The combo's displayed text is written directly as the DWORD,
    ''' so its items must be numeric text. Unticking removes ContigFileAllocSize.
    ''' </summary>
    Private Sub kryptoncheckbox31_Allocation() Handles kryptoncheckbox31.CheckedChanged 'Sparse File Clusters'
        If Me.kryptoncheckbox31.Checked Then
            Me.ComboBox5.Enabled = True

        Else
            Me.ComboBox5.Enabled = False
        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox31.Checked Then
                If Me.ComboBox5.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", Me.ComboBox5.Text, RegistryValueKind.DWord)
                End If
            Else
                ' Writing 0 first creates the key if it is missing, so OpenSubKey below returns a
                ' key to delete from. DeleteValue with False does not raise when the value is
                ' already gone, so the net result is an absent value.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True)
                    regKey.DeleteValue("ContigFileAllocSize", False)
                End Using
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any of the six indexes ticks the box. If it was unticked, its handler enables the combo and
    ''' writes the combo text; the block below then writes the same text again. An index outside 0
    ''' to 5 leaves the box unchanged.
    ''' </summary>
    Private Sub ComboBox5_AllocOptions() Handles ComboBox5.SelectedIndexChanged 'Sparse File Clusters'
        If Me.ComboBox5.SelectedIndex = 0 Then
            Me.kryptoncheckbox31.Checked = True

        ElseIf Me.ComboBox5.SelectedIndex = 1 Then
            Me.kryptoncheckbox31.Checked = True

        ElseIf Me.ComboBox5.SelectedIndex = 2 Then
            Me.kryptoncheckbox31.Checked = True

        ElseIf Me.ComboBox5.SelectedIndex = 3 Then
            Me.kryptoncheckbox31.Checked = True

        ElseIf Me.ComboBox5.SelectedIndex = 4 Then
            Me.kryptoncheckbox31.Checked = True

        ElseIf Me.ComboBox5.SelectedIndex = 5 Then
            Me.kryptoncheckbox31.Checked = True

        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox31.Checked Then
                If Me.ComboBox5.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", Me.ComboBox5.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True)
                    regKey.DeleteValue("ContigFileAllocSize", False)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking sets EnableBigLba to 1. Unticking writes 0 and then deletes the value, and the write
    ''' makes sure the atapi Parameters key exists for OpenSubKey.
    ''' </summary>
    Private Sub kryptoncheckbox6_48bit() Handles kryptoncheckbox6.CheckedChanged 'Enable Large ATAPI Hard Drives (48 Bit LBA)'
        If settingsLoaded Then
            If Me.kryptoncheckbox6.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\atapi\Parameters", "EnableBigLba", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\atapi\Parameters", "EnableBigLba", "0", RegistryValueKind.DWord)
                Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\atapi\Parameters", True)
                    regKey.DeleteValue("EnableBigLba", False)
                End Using
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes 1 or 0 to follow the tick. Unlike the write-then-delete handlers, unticking leaves an
    ''' explicit 0 in place.
    ''' </summary>
    Private Sub kryptoncheckbox20_NTFSlastAccess() Handles kryptoncheckbox20.CheckedChanged 'Disable NTFS last access time updates'
        If settingsLoaded Then
            If Me.kryptoncheckbox20.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisableLastAccessUpdate", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisableLastAccessUpdate", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same 1-or-0 pattern, with no delete, for NtfsDisable8dot3NameCreation.
    ''' </summary>
    Private Sub kryptoncheckbox19_83Filename() Handles kryptoncheckbox19.CheckedChanged 'Disable NTFS 8.3 Format Filename Creation'
        If settingsLoaded Then
            If Me.kryptoncheckbox19.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisable8dot3NameCreation", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisable8dot3NameCreation", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' DisablePagingExecutive follows the tick as 1 or 0 and is never removed.
    ''' </summary>
    Private Sub kryptoncheckbox5_ExecPag() Handles kryptoncheckbox5.CheckedChanged 'Keep Drivers & Kernel in Physical Memory'
        If settingsLoaded Then
            If Me.kryptoncheckbox5.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "DisablePagingExecutive", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "DisablePagingExecutive", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking writes the AlwaysUnloadDLL DWORD and also creates a subkey of the same name under
    ''' Explorer. CreateSubKey opens the subkey if it already exists, and the handle is closed at
    ''' once since nothing is written into it. Unticking writes 0 but leaves the subkey in place.
    ''' </summary>
    Private Sub kryptoncheckbox4_AutoDlls() Handles kryptoncheckbox4.CheckedChanged 'Automatically clean out unused DLL files +REG'
        If settingsLoaded Then
            If Me.kryptoncheckbox4.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL", "1", RegistryValueKind.DWord)
                Dim rkey2 As RegistryKey = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\AlwaysUnloadDll")
                rkey2.Close()
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps the ComboBox8 index to EnablePrefetcher: 0 gives 1, 1 gives 2, 2 gives 3. With the box
    ''' ticked and no selection (index -1), nothing is written; unticking writes 0.
    ''' </summary>
    Private Sub kryptoncheckbox3_Prefetch() Handles kryptoncheckbox3.CheckedChanged 'Prefetch'
        If settingsLoaded Then
            If Me.kryptoncheckbox3.Checked = True Then

                If Me.ComboBox8.SelectedIndex = 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "1", RegistryValueKind.DWord)
                ElseIf Me.ComboBox8.SelectedIndex = 1 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "2", RegistryValueKind.DWord)
                ElseIf Me.ComboBox8.SelectedIndex = 2 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "3", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the text to the label for the selected index, then writes the same mapping as the
    ''' check box handler. Unlike the IO page and allocation combos, choosing here does not tick the
    ''' box, so a value is written only when it is already ticked. Example: index 1 while ticked
    ''' writes 2.
    ''' </summary>
    Private Sub ComboBox8_PrefetchOptions() Handles ComboBox8.SelectedIndexChanged 'Prefetch'
        If Me.ComboBox8.SelectedIndex = 0 Then
            Me.ComboBox8.Text = "Application Launch"


        ElseIf Me.ComboBox8.SelectedIndex = 1 Then
            Me.ComboBox8.Text = "Boot"
        ElseIf Me.ComboBox8.SelectedIndex = 2 Then
            Me.ComboBox8.Text = "Application Launch & Boot"
        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox3.Checked = True Then

                If Me.ComboBox8.SelectedIndex = 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "1", RegistryValueKind.DWord)
                ElseIf Me.ComboBox8.SelectedIndex = 1 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "2", RegistryValueKind.DWord)
                ElseIf Me.ComboBox8.SelectedIndex = 2 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "3", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores "yes" or "no" as text. With no RegistryValueKind given, SetValue picks a string value
    ''' type from the String argument.
    ''' </summary>
    Private Sub kryptoncheckbox9_16bitApp() Handles kryptoncheckbox9.CheckedChanged '16bit App = Separate Memory Space'
        If settingsLoaded Then
            If Me.kryptoncheckbox9.Checked Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM", "yes")
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM", "no")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only instance 0000 under that device class key is read or changed.
    ''' </summary>
    Private Sub kryptoncheckbox18_UltraDMA() Handles kryptoncheckbox18.CheckedChanged '80-Conductor cable detection for Ultra DMA 66 and 100 devices 
        If settingsLoaded Then
            If Me.kryptoncheckbox18.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", "EnableUDMA66", "1", RegistryValueKind.DWord)
            Else
                ' Unchecking removes EnableUDMA66 instead of writing 0. Unlike the other
                ' write-then-delete handlers, nothing writes to this key first, so it may be absent.
                Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", True)
                    If regKey IsNot Nothing Then regKey.DeleteValue("EnableUDMA66", False)
                End Using
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking writes IRQ8Priority as 1. Unticking writes 0 and then deletes the value, the same
    ''' write-then-delete pattern used for EnableBigLba.
    ''' </summary>
    Private Sub kryptoncheckbox21_Cmos() Handles kryptoncheckbox21.CheckedChanged 'Prioritize keyboard requests over pending CMOS interrupts
        If settingsLoaded Then
            If Me.kryptoncheckbox21.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "IRQ8Priority", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "IRQ8Priority", "0", RegistryValueKind.DWord)
                Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\PriorityControl", True)
                    regKey.DeleteValue("IRQ8Priority", False)
                End Using
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking enables ComboBox6 and writes mft. Before any selection mft is Nothing, CDbl gives 0,
    ''' and the fallback 1 is written. Unticking also writes 1 rather than deleting the value, so
    ''' the unticked state is stored as 1.
    ''' </summary>
    Private Sub kryptoncheckbox30_MFT() Handles kryptoncheckbox30.CheckedChanged 'MFT Zone Reservation
        If Me.kryptoncheckbox30.Checked Then
            Me.ComboBox6.Enabled = True

        Else
            Me.ComboBox6.Enabled = False

        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox30.Checked Then

                ' mft is text, so CDbl converts it for the comparison; the string itself is then
                ' handed to SetValue for DWORD conversion.
                If CDbl(mft) > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)

                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the level as text: indexes 0 to 3 give "1" to "4", and any other index, including -1,
    ''' gives "1". Choosing does not tick the check box, so the registry changes only if it is
    ''' already ticked. Example: index 2 with the box ticked writes DWORD 3.
    ''' </summary>
    Private Sub ComboBox6_MFTOptions() Handles ComboBox6.SelectedIndexChanged 'MFT Zone Reservation
        If Me.ComboBox6.SelectedIndex = 0 Then
            ' Option Strict is off here, so the Integer is converted to the String "1" on
            ' assignment.
            mft = 1


        ElseIf Me.ComboBox6.SelectedIndex = 1 Then
            mft = 2

        ElseIf Me.ComboBox6.SelectedIndex = 2 Then
            mft = 3

        ElseIf Me.ComboBox6.SelectedIndex = 3 Then
            mft = 4

        Else
            mft = 1


        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox30.Checked Then

                ' After any selection mft is "1" to "4", so this test fails only while mft is
                ' still Nothing.
                If CDbl(mft) > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)

                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking enables TextBox2 and ComboBox1 and reloads secl2 into TextBox2. The text is then
    ''' written as SecondLevelDataCache, with an empty box meaning 0. Unticking writes 0 and does
    ''' not delete the value.
    ''' </summary>
    Private Sub kryptoncheckbox17_CpuL2() Handles kryptoncheckbox17.CheckedChanged 'Second level cache size
        If Me.kryptoncheckbox17.Checked Then
            Me.TextBox2.Enabled = True
            Me.ComboBox1.Enabled = True
            Me.TextBox2.Text = secl2
        Else
            Me.TextBox2.Enabled = False
            Me.ComboBox1.Enabled = False
        End If
        If settingsLoaded Then
            If Me.kryptoncheckbox17.Checked Then
                If Me.TextBox2.Text = "" Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", "0", RegistryValueKind.DWord)
                Else
                    ' The text goes to SetValue as a DWORD, so it must convert to a 32-bit
                    ' integer.
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", Me.TextBox2.Text, RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
#End Region
End Class
End Namespace
