Imports WindowsApplication1

' The registry backup screen (Form5), driven through its buttons: backup and restore by Regedit,
' and the link that re-enables the System Restore service.
Module BackupTests

    Const ServiceKey As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\srservice"
    Const RpcKey As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RpcSs"
    Const PlayerKey As String = "HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences"

    Public Sub RestoreBringsBackTheBackedUpValue()
        Dim f As Form5 = BackedUpThenChanged()
        ClosingDialogs(Sub()
                           f.Button1.PerformClick()
                           Dim until As Date = Now.AddSeconds(40)
                           While f.Timer1.Enabled AndAlso Now < until
                               Application.DoEvents()
                               Threading.Thread.Sleep(20)
                           End While
                       End Sub)
        Check.IsTrue(Not f.Timer1.Enabled, "restore ended")
        Check.Equal(50, StoredValue(PlayerKey, "Volume"), "Volume restored")
    End Sub

    Public Sub BackupArchiveHoldsTheExportAloneOverAStaleOne()
        ' An archive left in the root by an aborted backup, longer than the new one.
        IO.File.WriteAllBytes("c:\HKCU1.rar", New Byte(99999) {})
        Dim f As Form5 = BackedUpThenChanged()
        f.DecompressFile(Environment.CurrentDirectory & "\backup\HKCU1.rar", "player.reg")
        Dim export As Byte() = IO.File.ReadAllBytes("player.reg")
        Check.Equal("0A-00", BitConverter.ToString(export, export.Length - 2), "the export's last line break at its end")
    End Sub

    Public Sub RestoreWithAnArchiveMissingSaysCorruptedAndWritesNothing()
        Dim f As Form5 = BackedUpThenChanged()
        IO.File.Delete(Environment.CurrentDirectory & "\backup\HKCU3.rar")
        Dim boxes As List(Of String) = ClosingDialogs(AddressOf f.Button1.PerformClick)
        Check.Equal("MzUltimateTweaker", String.Join(", ", boxes), "corrupted-backup message box")
        Check.IsTrue(Not f.Timer1.Enabled, "no restore started")
        Check.Equal(10, StoredValue(PlayerKey, "Volume"), "Volume left as changed")
    End Sub

    Public Sub DisabledRestoreServiceLinkEnablesBothServices()
        Registry.SetValue(ServiceKey, "Start", 4, RegistryValueKind.DWord)
        Registry.SetValue(RpcKey, "Start", 4, RegistryValueKind.DWord)
        Dim f As New Form5()
        f.Show()
        Check.IsTrue(f.LinkLabel1.Visible, "link shown for Start 4")
        Dim click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim boxes As List(Of String) = ClosingDialogs(Sub() click.Invoke(f.LinkLabel1, New Object() {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))}))
        Check.Equal("MzUltimateTweaker", String.Join(", ", boxes), "enabled message box")
        Check.Equal(2, Registry.GetValue(ServiceKey, "Start", Nothing), "srservice Start")
        Check.Equal(2, Registry.GetValue(RpcKey, "Start", Nothing), "RpcSs Start")
        Dim g As New Form5()
        g.Show()
        Check.IsTrue(Not g.LinkLabel1.Visible, "link hidden for Start 2")
    End Sub

    ''' <summary>
    ''' Form5 shown, after its backup of Volume 50, which was then changed to 10; one of the keys it
    ''' backs up is not there.
    ''' </summary>
    Private Function BackedUpThenChanged() As Form5
        SetVolume(50)
        Registry.CurrentUser.DeleteSubKeyTree("Software\Policies\Microsoft\Preferences", False)
        Dim f As New Form5()
        f.Show()
        ClosingDialogs(AddressOf f.Button2.PerformClick)
        SetVolume(10)
        Return f
    End Function

    ''' <summary>Sets the value and writes it to Mono's registry files, where Regedit reads it.</summary>
    Private Sub SetVolume(ByVal volume As Integer)
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\MediaPlayer\Preferences")
        key.SetValue("Volume", volume)
        key.Flush()
    End Sub
End Module
