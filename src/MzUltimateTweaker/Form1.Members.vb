Imports System.Threading
Imports Microsoft.Win32
Imports ComponentFactory.Krypton.Toolkit
Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>The program's own key, where FormValue and UserName (the automatic logon flag) are kept.</summary>
    Const ProgramKey As String = "HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\MzUltimateTweaker"

    ''' <summary>
    ''' Set only by the authentication key, which this program does not hold: while they are False
    ''' the IE reset, Firefox reset and time-sync buttons show their warning.
    ''' </summary>
    Dim NoClick As Boolean
    Dim NoClickIe As Boolean

#Region "Views"
    ''' <summary>The group boxes that one view toggle shows and hides together.</summary>
    Private Class ViewBoxes
        Private ReadOnly boxes As Control()

        Public Sub New(ByVal ParamArray boxes As Control())
            Me.boxes = boxes
        End Sub

        Public Sub Show()
            For Each box As Control In boxes
                box.Show()
            Next
        End Sub

        Public Sub Hide()
            For Each box As Control In boxes
                box.Hide()
            Next
        End Sub
    End Class

    Private ReadOnly Property bootBox() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox13, GroupBox14)
        End Get
    End Property

    Private ReadOnly Property winBox() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox36, GroupBox16, GroupBox6)
        End Get
    End Property

    Private ReadOnly Property winBox2() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox21)
        End Get
    End Property

    Private ReadOnly Property servicesBox() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox18)
        End Get
    End Property

    Private ReadOnly Property servBox2() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox19)
        End Get
    End Property

    Private ReadOnly Property Vbox() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox17)
        End Get
    End Property

    Private ReadOnly Property vBox2() As ViewBoxes
        Get
            Return New ViewBoxes(GroupBox5, GroupBox3)
        End Get
    End Property
#End Region

#Region "Saved settings"
    Const PoliciesSystem As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System"
    Const ExplorerKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer"
    Const WmiKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM"

    ''' <summary>True once automatic logon has been switched on by KryptonButton1.</summary>
    Dim AutoLogon As Boolean
    Dim ProcessStartInfoAutoLogon As ProcessStartInfo
    Dim ProcessAutoLogon As Process
    Dim ASYNC As Integer
    Dim FolderSeparate As Integer
    Dim DisableThumbs As Integer
    Dim DesktopMng As Integer
    Dim WMILog As Integer

    ''' <summary>Puts the saved state in place, then lets each change write (settingsLoaded).</summary>
    Private Sub Form1_Load() Handles Me.Load
        ReadSavedSettings()
        iopagelimit = CInt(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", 0))
        secl2 = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", ""))
        mft = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", 1))
        settingsLoaded = True
    End Sub

    Private Sub SaveAutoLogonReg()
        My.Computer.Registry.SetValue(ProgramKey, "UserName", AutoLogon)
    End Sub

    ''' <summary>Windows runs start-up scripts synchronously while RunStartupScriptSync is 1.</summary>
    Private Sub SaveASync()
        My.Computer.Registry.SetValue(PoliciesSystem, "RunStartupScriptSync", 1 - ASYNC, RegistryValueKind.DWord)
    End Sub

    Private Sub SaveFolderSeparateReg()
        My.Computer.Registry.SetValue(ExplorerKey & "\Advanced", "SeparateProcess", FolderSeparate, RegistryValueKind.DWord)
    End Sub

    Private Sub disablethumbsreg()
        My.Computer.Registry.SetValue(ExplorerKey & "\Advanced", "DisableThumbnailCache", DisableThumbs, RegistryValueKind.DWord)
    End Sub

    Private Sub DesktopMngReg()
        My.Computer.Registry.SetValue(ExplorerKey, "DesktopProcess", DesktopMng, RegistryValueKind.DWord)
    End Sub

    ''' <summary>WMI logs errors while Logging is "1"; "0" turns logging off.</summary>
    Private Sub WMILogRegSave()
        My.Computer.Registry.SetValue(WmiKey, "Logging", CStr(1 - WMILog))
    End Sub

    ''' <summary>
    ''' Reads back what the save routines keep: each box whose setting is saved as on is ticked, and
    ''' its handler sets the flag.
    ''' </summary>
    Private Sub ReadSavedSettings()
        AutoLogon = CBool(My.Computer.Registry.GetValue(ProgramKey, "UserName", False))
        kryptoncheckbox108.Checked = CStr(My.Computer.Registry.GetValue(PoliciesSystem, "RunStartupScriptSync", 1)) = "0"
        kryptoncheckbox114.Checked = CStr(My.Computer.Registry.GetValue(ExplorerKey & "\Advanced", "SeparateProcess", 0)) = "1"
        kryptoncheckbox115.Checked = CStr(My.Computer.Registry.GetValue(ExplorerKey & "\Advanced", "DisableThumbnailCache", 0)) = "1"
        kryptoncheckbox116.Checked = CStr(My.Computer.Registry.GetValue(ExplorerKey, "DesktopProcess", 0)) = "1"
        kryptoncheckbox117.Checked = CStr(My.Computer.Registry.GetValue(WmiKey, "Logging", "1")) = "0"
    End Sub
#End Region

#Region "Start-up optimizer"
    ''' <summary>The optimizer's messages; ToolStripStatusLabel1 shows all of them.</summary>
    Dim Builder As New System.Text.StringBuilder
    ''' <summary>True: OptimizeWindowsStartup does its work on a background thread.</summary>
    Dim InBackground As Boolean
    ''' <summary>True: the optimizer also writes the performance settings.</summary>
    Dim Perf As Boolean
    Dim Args As String()
    Dim Thread2Setting As Thread
    Dim Thread3Setting As Thread

    Private Sub OptimizeWindowsStartup()
        If InBackground Then
            Dim worker As New Thread(AddressOf WindowStartup2)
            worker.IsBackground = True
            worker.Start()
        Else
            WindowStartup2()
        End If
    End Sub

    ''' <summary>Writes the start-up settings, and with Perf the performance settings, one message each.</summary>
    Private Sub WindowStartup2()
        StartupSetting("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "Y", RegistryValueKind.String, "Boot files optimization enabled")
        StartupSetting("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", 3, RegistryValueKind.DWord, "Prefetch set for boot and applications")
        StartupSetting(ExplorerKey & "\Serialize", "StartupDelayInMSec", 0, RegistryValueKind.DWord, "Start-up programs delay removed")
        If Perf Then
            StartupSetting("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnableSuperfetch", 3, RegistryValueKind.DWord, "Superfetch set for boot and applications")
            StartupSetting("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout", "2000", RegistryValueKind.String, "Services shutdown wait set to 2000 msec")
        End If
        Report("Windows start-up optimized")
    End Sub

    Private Sub StartupSetting(ByVal key As String, ByVal name As String, ByVal value As Object, ByVal kind As RegistryValueKind, ByVal message As String)
        My.Computer.Registry.SetValue(key, name, value, kind)
        Report(message)
    End Sub

    ''' <summary>Adds a message to Builder and shows them all in ToolStripStatusLabel1, on the form's own thread.</summary>
    Private Sub Report(ByVal message As String)
        If InvokeRequired Then
            BeginInvoke(New Action(Of String)(AddressOf Report), message)
            Return
        End If
        Builder.Append(message + Microsoft.VisualBasic.vbCrLf)
        ToolStripStatusLabel1.Text = Builder.ToString
    End Sub

    Private Sub Thread2BackGround()
        OptimizeWindowsStartup()
    End Sub

    ''' <summary>The optimizer with the performance settings too.</summary>
    Private Sub Thread3BackGround()
        Perf = True
        OptimizeWindowsStartup()
    End Sub
#End Region
End Class
End Namespace
