Imports MzUltimateTweaker

' The Services, Internet Explorer, Media Player and Internet Booster panels, driven as a user would.
Module ServicesInternetTests

    ''' <summary>
    ''' Ticking and then unticking must move ERSvc's Start value from 4 to 2. Whatever the service's
    ''' earlier value was, the test leaves it at 2.
    ''' </summary>
    Public Sub ServiceBoxDisablesAndRestoresItsService()
        Dim key As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\ERSvc"
        Dim f As Form1 = ShowMainForm()
        f.kryptoncheckbox48.Checked = True
        Check.Equal(4, Registry.GetValue(key, "Start", Nothing), "ERSvc disabled")
        f.kryptoncheckbox48.Checked = False
        Check.Equal(2, Registry.GetValue(key, "Start", Nothing), "ERSvc back to automatic")
    End Sub

    Public Sub InternetExplorerBoxWritesItsValue()
        ' Persistent is seeded as 1, so reading 0 afterwards shows that the tick wrote it. The two
        ' tests below seed their values the same way.
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", "Persistent", 1)
        Dim f As Form1 = ShowMainForm()
        f.kryptoncheckbox53.Checked = True
        Check.Equal(0, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", "Persistent", Nothing), "cache emptied on exit")
    End Sub

    Public Sub MediaPlayerBoxWritesItsValue()
        Registry.SetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\WindowsMediaPlayer", "PreventCodecDownload", 0)
        Dim f As Form1 = ShowMainForm()
        f.kryptoncheckbox67.Checked = True
        Check.Equal(1, Registry.GetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\WindowsMediaPlayer", "PreventCodecDownload", Nothing), "codec download prevented")
    End Sub

    Public Sub ConnectionSpeedSetsTheTcpWindow()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "TcpWindowSize", 0)
        Dim f As Form1 = ShowMainForm()
        ' Index 1 must both show 16060 in TextBox9 and write it to the registry. The box is
        ' compared as a string and the registry as an Integer, so a value stored as text would
        ' fail.
        f.ComboBox7.SelectedIndex = 1
        Check.Equal("16060", f.TextBox9.Text, "window size shown")
        Check.Equal(16060, Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "TcpWindowSize", Nothing), "TcpWindowSize")
    End Sub
End Module
