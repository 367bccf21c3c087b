Imports System.Security.AccessControl
Imports System.Threading
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit
Namespace MzUltimateTweaker
Partial Public Class Form1
    Inherits KryptonForm

    '________________________________________________________''
    '               AUTO LOG                                 ''
    Private Sub kryptoncheckbox108_Asynchronous() Handles kryptoncheckbox108.CheckedChanged
        ' The value stays 1 or 0. KryptonButton8_OptimizeBoot only takes the optimize path when it reads
        ' ASYNC = 1.
        If kryptoncheckbox108.Checked = True Then
            ASYNC = 1
            SaveASync()
        Else
            ASYNC = 0
            SaveASync()
        End If

    End Sub
#Region "UI_Changes"
    Private Sub kryptoncheckbox113_CheckedChanged() Handles kryptoncheckbox113.CheckedChanged
        ' Unchecking does not hide KryptonButton4 again. It only puts the color list back on its
        ' first entry.
        If kryptoncheckbox113.Checked = True Then
            KryptonButton4.Visible = True
        Else
            MzColorList_Class.MzColorListComboBox1.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers sets its flag before calling the save routine. The routine takes no
    ''' arguments, so swapping the two lines would save the previous state.
    ''' </summary>
    Private Sub kryptoncheckbox114_FolderSeparated() Handles kryptoncheckbox114.CheckedChanged
        If kryptoncheckbox114.Checked = True Then
            FolderSeparate = 1
            SaveFolderSeparateReg()
        Else
            FolderSeparate = 0
            SaveFolderSeparateReg()
        End If

    End Sub
    Private Sub kryptoncheckbox115_DisableThumbnails() Handles kryptoncheckbox115.CheckedChanged
        If kryptoncheckbox115.Checked = True Then
            DisableThumbs = 1
            disablethumbsreg()
        Else
            DisableThumbs = 0
            disablethumbsreg()
        End If

    End Sub

    Private Sub kryptoncheckbox116_DesktopSeparated() Handles kryptoncheckbox116.CheckedChanged
        If kryptoncheckbox116.Checked = True Then
            DesktopMng = 1
            DesktopMngReg()
        Else
            DesktopMng = 0
            DesktopMngReg()
        End If

    End Sub
#End Region
    Private Sub kryptoncheckbox117_WMILog() Handles kryptoncheckbox117.CheckedChanged
        If kryptoncheckbox117.Checked = True Then
            WMILog = 1
            WMILogRegSave()
        Else
            WMILog = 0
            WMILogRegSave()
        End If

    End Sub

    Private Sub KryptonLinkLabel1_PerfTweaks() Handles KryptonLinkLabel1.LinkClicked
        PerfPanel.BringToFront()
        ' Every help link uses the same shared browser form. Navigate runs first so the page
        ' starts loading, and ShowDialog then blocks this window until the browser is closed.
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.perf-blog.example/tweaking-vista-for-extreme-performance-and-stability/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel9_OneClick() Handles KryptonLinkLabel9.LinkClicked
        OneClickT.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.softwareok.de/?goto=RepairIE_OneClick")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel8_WMP() Handles KryptonLinkLabel8.LinkClicked
        WMP.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.tweak-guides.example/repair-windows-media-player/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel7_MozillaFirefox() Handles KryptonLinkLabel7.LinkClicked
        MozFirefox.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.mozilla-europe.org/en/firefox/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel6_IntExplorer() Handles KryptonLinkLabel6.LinkClicked
        IntExp.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.microsoft.com/windows/internet-explorer/worldwide-sites.aspx#Asia")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel5_IntBoost() Handles KryptonLinkLabel5.LinkClicked
        IntBoost.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.howtogeek.com/81082/28-internet-explorer-tweaks-to-speed-improve-your-browsing-security-and-privacy/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel4_Visual() Handles KryptonLinkLabel4.LinkClicked
        VisPanel.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://windows.microsoft.com/en-us/windows7/Effects-and-enhancements-for-Aero-Glass-themes")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel3_Services() Handles KryptonLinkLabel3.LinkClicked
        ServicesPanel.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://support.microsoft.com/kb/326215")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel2_SystemTweaks() Handles KryptonLinkLabel2.LinkClicked
        SysPanel.BringToFront()
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.makeuseof.com/tag/10-tweaks-pimp-windows-7-look-and-feel/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel20_RegBackup() Handles KryptonLinkLabel20.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.registry-blog.example/2010/02/05/backup-your-registry-in-windows-7/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel21_MzRegOpt() Handles KryptonLinkLabel21.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/optimize-your-windows-registry/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel22_MzShut() Handles KryptonLinkLabel22.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/reboot-windows-through-one-click/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel23_MzClean() Handles KryptonLinkLabel23.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/cleanup-your-boot-and-shutdown-time/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel24_MzServices() Handles KryptonLinkLabel24.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/stop-running-windows-services/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel25_MzStart() Handles KryptonLinkLabel25.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/code/windows-startup-repair-tool/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel26_MzRam() Handles KryptonLinkLabel26.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/optimize-your-windows-7-ram/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    Private Sub KryptonLinkLabel27_MzCpu() Handles KryptonLinkLabel27.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://tweak-guides.example/boost-your-cpu-power-for-productivity/")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The panel toggles handle Click, not CheckedChanged. Setting Checked from code, as
    ''' KryptonButton4_Click does, does not run them.
    ''' </summary>
    Private Sub KryptonCheckButton1_StartShutdown() Handles KryptonCheckButton1.Click
        If KryptonCheckButton1.Checked = True Then
            bootBox.Show()
        Else
            bootBox.Hide()
        End If

    End Sub
  
    Private Sub KryptonCheckButton2_WindowsTweaks() Handles KryptonCheckButton2.Click
        If KryptonCheckButton2.Checked = True Then
            winBox.Show()
        Else
            winBox.Hide()
        End If

    End Sub

    Private Sub KryptonCheckButton3_WinTweaksII() Handles KryptonCheckButton3.Click
        If KryptonCheckButton3.Checked = True Then
            winBox2.Show()
        Else
            winBox2.Hide()
        End If

    End Sub

    Private Sub KryptonCheckButton4_IntServ() Handles KryptonCheckButton4.Click
        If KryptonCheckButton4.Checked = True Then
            servicesBox.Show()
        Else
            servicesBox.Hide()
        End If

    End Sub

    Private Sub KryptonCheckButton6_SysServ() Handles KryptonCheckButton6.Click
        If KryptonCheckButton6.Checked = True Then
            servBox2.Show()
        Else
            servBox2.Hide()


        End If
    End Sub
    Private Sub KryptonCheckButton5_Vis2() Handles KryptonCheckButton5.Click
        If KryptonCheckButton5.Checked = True Then
            vBox2.Show()
        Else
            vBox2.Hide()
        End If

    End Sub

    Private Sub KryptonCheckButton7_Vis1() Handles KryptonCheckButton7.Click
        If KryptonCheckButton7.Checked = True Then
            Vbox.Show()
        Else
            Vbox.Hide()
        End If

    End Sub

    ''' <summary>
    ''' AutoLogon holds the last value written, and each click writes the opposite one. Process.Start
    ''' returns without waiting for reg, so the flag and SaveAutoLogonReg change whatever the exit
    ''' code of reg turns out to be.
    ''' </summary>
    Private Sub KryptonButton1_AutoLog() Handles KryptonButton1.Click
        ' User Log
        If AutoLogon = False Then
            ' Writing under HKEY_LOCAL_MACHINE needs an elevated process. The /d value is 1 here
            ' and 0 in the other branch.
            ProcessStartInfoAutoLogon = New ProcessStartInfo("reg", "Add ""HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System"" /v ""Autologon"" /t REG_DWORD /d ""1""")
            ProcessStartInfoAutoLogon.CreateNoWindow = True
            ProcessStartInfoAutoLogon.UseShellExecute = False
            ProcessStartInfoAutoLogon.WindowStyle = ProcessWindowStyle.Hidden
            ProcessAutoLogon = New Process()
            ProcessAutoLogon.StartInfo = ProcessStartInfoAutoLogon
            ProcessAutoLogon.Start()
            AutoLogon = True
            SaveAutoLogonReg()
        Else
            ProcessStartInfoAutoLogon = New ProcessStartInfo("reg", "Add ""HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System"" /v ""Autologon"" /t REG_DWORD /d ""0""")
            ProcessStartInfoAutoLogon.CreateNoWindow = True
            ProcessStartInfoAutoLogon.UseShellExecute = False
            ProcessStartInfoAutoLogon.WindowStyle = ProcessWindowStyle.Hidden
            ProcessAutoLogon = New Process()
            ProcessAutoLogon.StartInfo = ProcessStartInfoAutoLogon
            ProcessAutoLogon.Start()
            AutoLogon = False
            SaveAutoLogonReg()
        End If

    End Sub

    ''' <summary>
    ''' When NoClick is True, the reset runs and Exit Sub skips the rest. When it is False, the
    ''' warning is shown and NoClickIe then gets its own check, so the reset can still run or the
    ''' warning can appear a second time.
    ''' </summary>
    Private Sub KryptonButton2_InternetApply() Handles KryptonButton2.Click
        If NoClick = True Then
            ' rundll32 is only started here. The success message appears before the reset has
            ' finished.
            Process.Start("rundll32.exe", "inetcpl.cpl,ResetIEtoDefaults")
            MessageBoxEx.MessageBoxEx("Your Internet Explorer is reset to Default Settings.", "Operation is successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            MessageBoxEx.MessageBoxEx("Please visit authkey-site.example to allow Gartalin R.S.T to run this feature", "Failed to retrieve the authentication key...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If NoClickIe = True Then
            Process.Start("rundll32.exe", "inetcpl.cpl,ResetIEtoDefaults")
            MessageBoxEx.MessageBoxEx("Your Internet Explorer is reset to Default Settings.", "Operation is successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            MessageBoxEx.MessageBoxEx("Please visit authkey-site.example to allow Gartalin R.S.T to run this feature", "Failed to retrieve the authentication key...", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
    End Sub

    Private Sub KryptonButton3_Mozilla() Handles KryptonButton3.Click
        If NoClick = True Then
            ' Process.Start throws a Win32Exception if no file by this name can be found.
            Process.Start("mozilla-maintenanceservice", "reset")
            MessageBoxEx.MessageBoxEx("Your Mozilla Firefox is reset to Default Settings.", "Operation is successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            MessageBoxEx.MessageBoxEx("Please visit authkey-site.example to allow Gartalin R.S.T to run this feature", "Failed to retrieve the authentication key...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Thread3BackGround is a new foreground thread, so it keeps the process alive until it ends.
    ''' InBackground is assigned before Start, so the value is in place when the thread begins.
    ''' </summary>
    Private Sub KryptonButton4_Click() Handles KryptonButton4.Click
        InBackground = False
        Thread3Setting = New Thread(AddressOf Thread3BackGround)
        Me.Thread3Setting.Start()
        ' These UI changes run straight after Start and do not wait for the thread. Clearing
        ' Checked does not fire the Click handlers, so each panel is hidden explicitly below.
        KryptonPalette5.ButtonStyles.ButtonSplitAlternate.Back.Image = Global.My.Resources.Apply_Theme
        KryptonCheckButton1.Checked = False
        KryptonCheckButton2.Checked = False
        KryptonCheckButton3.Checked = False
        KryptonCheckButton4.Checked = False
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = False
        KryptonCheckButton7.Checked = False
        bootBox.Hide()
        winBox.Hide()
        winBox2.Hide()
        servicesBox.Hide()
        vBox2.Hide()
        servBox2.Hide()
        Vbox.Hide()

    End Sub

    Private Sub KryptonButton5_Click() Handles KryptonButton5.Click
        If NoClick = True Then

            ' The message is shown before sc is started. Any outcome of the command is never
            ' reported.
            MessageBoxEx.MessageBoxEx("The Date and Time will be Automatically updated after every reboot.", "Operation is successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' sc needs the space after "start=", or the option is not accepted.
            Process.Start("sc", "config W32time start= auto")


            Exit Sub
        Else
            MessageBoxEx.MessageBoxEx("Please visit authkey-site.example to allow Gartalin R.S.T to run this feature", "Failed to retrieve the authentication key...", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

    End Sub
    'window analyse
    Private Sub KryptonButton6_Click() Handles KryptonButton6.Click
        ' Funtime2 is disabled before every OptimizeWindowsStartup call in this file.
        Funtime2.Enabled = False
        OptimizeWindowsStartup()

    End Sub
    'window adapt
    Private Sub KryptonButton7_Click() Handles KryptonButton7.Click
        InBackground = False
        Thread2Setting = New Thread(AddressOf Thread2BackGround)
        Me.Thread2Setting.Start()


    End Sub

    Private Sub KryptonButton8_OptimizeBoot() Handles KryptonButton8.Click
        Funtime2.Enabled = False
        If ASYNC = 1 Then
            ' Splitting on a single space keeps empty entries and breaks quoted arguments apart.
            ' For example, "a  b" gives {"a", "", "b"}.
            Args = Microsoft.VisualBasic.Command.Split(" ")
            InBackground = True
            OptimizeWindowsStartup()
        Else
            ' ToolStripStatusLabel1 receives the whole Builder text, so the messages appended earlier stay
            ' above this line.
            Builder.Append("Async Function is disabled" + Microsoft.VisualBasic.vbCrLf)
            ToolStripStatusLabel1.Text = Builder.ToString
            WindowStartup2()

        End If
    End Sub

    Private Sub KryptonLinkLabel19_LinkClicked() Handles KryptonLinkLabel19.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("https://github.com/sample-user/bootImprove")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()

    End Sub

    Private Sub KryptonLinkLabel28_LinkClicked() Handles KryptonLinkLabel28.LinkClicked
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://www.theme-tools.example/files/apps/ThemeTool.zip")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()

    End Sub


    Private Sub BackgroundWorker1_EndWork(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.[Error] IsNot Nothing Then
            MessageBoxEx.MessageBoxEx("Download error!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf e.Cancelled = True Then
            MessageBoxEx.MessageBoxEx("Canceled...", "Canceled", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBoxEx.MessageBoxEx("Download complete!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' PerfBut2 and PerfBut1 differ only in InBackground, True here and False there. Both set Perf to True,
    ''' and nothing in this file sets it back.
    ''' </summary>
    Private Sub PerfBut2_Click() Handles PerfBut2.Click
        Funtime2.Enabled = False
        InBackground = True
        Perf = True
        OptimizeWindowsStartup()

    End Sub

    Private Sub PerfBut1_Click() Handles PerfBut1.Click
        Funtime2.Enabled = False
        InBackground = False
        Perf = True
        OptimizeWindowsStartup()

    End Sub
    Private Sub PictureBox2_Donate() Handles PictureBox2.Click
        MzWebBrowser.mzWebBrowserForm.mzWebBrowser.Navigate("http://donations-site.example/2010/05/donations.html")
        MzWebBrowser.mzWebBrowserForm.ShowDialog()
    End Sub



End Class
End Namespace
