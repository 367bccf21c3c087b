' Backs up nine registry branches and restores them. For a backup it exports each branch with
' Regedit, gzip-compresses each export, and keeps the results in a backup folder under the current
' directory. A restore reverses those steps and imports the files silently. Every intermediate
' file sits in the root of drive C under a fixed name, so the backup and restore handlers must
' agree on each name pair, and each run overwrites the last run's files. The restore ends in the
' timer's tick handler, which deletes the expanded exports after a growing series of ticks and
' closes the progress form that the button handlers show. The form also shows whether the System
' Restore service is disabled, offers a link that re-enables it, and launches the System Restore
' program.
Imports System.IO
Imports System.IO.Compression
Imports Microsoft.Win32.Registry
Imports Microsoft.VisualBasic.FileIO.RecycleOption
Imports Microsoft.VisualBasic.FileIO.UIOption
Imports Microsoft.Win32

' Mono's My.Computer.FileSystem.DeleteFile(file, showUI, recycle) deletes a folder of that name,
' not the file: My.Computer.FileSystem is given the shared members of FileIO.FileSystem, which
' delete the file, as the Windows My.Computer.FileSystem does.
Namespace My
    Partial Class MyComputer
        ''' <summary>
        ''' The instance is created with MyComputer and holds no state of its own. The shared-member
        ''' calls made through it raise warning BC42025, which is disabled just below.
        ''' </summary>
        Public Shadows ReadOnly Property FileSystem As New Microsoft.VisualBasic.FileIO.FileSystem
    End Class
End Namespace
#Disable Warning BC42025 ' Form5 calls those shared members through My.Computer.FileSystem.

Namespace WindowsApplication1
''' <summary>
''' The three fields carry state between the load handler and the click handlers; none of them is
''' reset when the form closes.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' The current directory is read again in each handler. The backup folder is always its
    ''' "\backup" child, so changing the working directory between backup and restore hides an
    ''' existing backup.
    ''' </summary>
    Dim backdir As String
    ''' <summary>
    ''' The srservice Start value as text, read once at load and used later by the link handler. It
    ''' defaults to "2" when the value or the key is absent.
    ''' </summary>
    Dim keyValue As String
    ''' <summary>
    ''' Set at load when the srservice key can be opened, and never set back to False. It decides
    ''' which rstrui.exe path Button4 launches.
    ''' </summary>
    Dim exists As Boolean = False
    ''' <summary>
    ''' Reads the whole source into memory and writes it gzip-compressed to destinationFile. A
    ''' source that is absent, as Regedit leaves for a key that is not there, is first written as
    ''' an export that holds no key, which restores nothing and is deleted with the other exports.
    ''' </summary>
    Sub CompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        If Not File.Exists(sourceFile) Then
            File.WriteAllText(sourceFile, "Windows Registry Editor Version 5.00" & vbCrLf, System.Text.Encoding.Unicode)
        End If

        Dim bits() As Byte = Nothing
        Dim src As FileStream = Nothing
        Dim Dsc As FileStream = Nothing
        Dim zipStream As GZipStream = Nothing

        Try
            ' Open file and stream ut in bytes Array
            src = New FileStream(sourceFile, FileMode.Open, _
                                         FileAccess.Read, _
                                        FileShare.Read)

            ' The file is read whole into one array, so its length must fit an Integer. CInt
            ' throws OverflowException for a length past Integer.MaxValue.
            ReDim bits(CInt(src.Length) - 1)
            src.Read(bits, 0, bits.Length)

            ' Create a stream to compress to, replacing any longer file left there before
            Dsc = New FileStream(destinationFile, FileMode.Create, FileAccess.Write)
            ' leaveOpen True keeps Dsc open after zipStream closes, which is why Dsc is closed on
            ' its own in the Finally block.
            zipStream = New GZipStream(Dsc, CompressionMode.Compress, True)

            ' Compress from source to destination
            zipStream.Write(bits, 0, bits.Length)

        Catch ex As ApplicationException
            MessageBox.Show(ex.Message, "An Error occured during compression", _
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' we are done and must release resource
            If Not src Is Nothing Then src.Close()
            ' Closing zipStream before Dsc flushes the last compressed block and the gzip footer
            ' into Dsc. Without that order the archive would lack the footer that DecompressFile
            ' reads to size its buffer.
            If Not zipStream Is Nothing Then zipStream.Close()
            If Not Dsc Is Nothing Then Dsc.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Expands a gzip file written by CompressFile into destinationFile, sizing one buffer from the
    ''' gzip footer. An absent source throws FileNotFoundException before any stream is opened.
    ''' </summary>
    Sub DecompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        If Not File.Exists(sourceFile) Then
            Throw New FileNotFoundException
        End If

        Dim src As FileStream = Nothing
        Dim Dsc As FileStream = Nothing
        Dim zipStream As GZipStream = Nothing
        Dim quartets() As Byte = Nothing

        Try
            'Open Source stream
            src = New FileStream(sourceFile, FileMode.Open)

            ' Zip stream
            zipStream = New GZipStream( _
                                                       src, _
                                                       CompressionMode.Decompress, _
                                                       True)
            ' quartets has five elements (0 to 4); only the first four are filled and read.
            ReDim quartets(4)

            'Offset for unsigned int ... Zeros check
            Dim offset As Integer = CInt(src.Length) - 4
            ' The last four bytes of a gzip file hold the uncompressed length modulo 2^32,
            ' little-endian, which BitConverter reads as an Int32 on a little-endian machine.
            src.Position = offset

            src.Read(quartets, 0, 4)
            ' Rewinding lets zipStream, which reads through src, start decoding at the gzip
            ' header.
            src.Position = 0

            Dim chunkSize As Integer = System.BitConverter.ToInt32(quartets, 0)
            ' Bounds 0 to chunkSize+100 give chunkSize+101 bytes, so each 100-byte read at offset
            ' totalsize fits while totalsize is at most chunkSize. Example: a 250-byte export
            ' gives a 351-byte buffer, reads return 100, 100, 50 and then 0, and totalsize ends at
            ' 250.
            Dim bits(chunkSize + 100) As Byte
            Dim totalsize As Integer = 0
            Dim Numbytes As Integer = 0
            ' sets our numbytes to 0
            Do
                ' A read may return fewer than 100 bytes before the end. Only a return of 0 ends
                ' the loop, and totalsize grows by what was actually read.
                Numbytes = _
                   zipStream.Read(bits, totalsize, 100)
                If Numbytes = 0 Then
                    Exit Do
                End If

                totalsize += Numbytes
            Loop
            ' loop until numbytes = 0 then exit

            Dsc = _
               New FileStream(destinationFile, FileMode.Create)

            ' Only the decoded bytes are written; the spare tail of the buffer is left out.
            ' FileMode.Create truncates any earlier file of that name.
            Dsc.Write(bits, 0, totalsize)
            Dsc.Flush()
        Catch ex As ApplicationException
            MessageBox.Show(ex.Message, "An Error occured during compression", _
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' we are done and must release resource
            If Not src Is Nothing Then src.Close()
            If Not zipStream Is Nothing Then zipStream.Close()
            If Not Dsc Is Nothing Then Dsc.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Enables the restore button only when the backup folder exists, shows the re-enable link when
    ''' srservice is disabled, and records whether that service's key exists.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LinkLabel1.Visible = False
        backdir = My.Computer.FileSystem.CurrentDirectory
        Dim backdirect As String = backdir & "\backup"
        Dim backdirectExist As Boolean = My.Computer.FileSystem.DirectoryExists(backdirect)
        If backdirectExist = True Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        ' GetValue returns the default "2" when the value is missing but Nothing when the key is
        ' missing. Nothing becomes an empty string here, which the next line maps to "2".
        keyValue = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\srservice", "Start", "2")
        If keyValue = "" Then keyValue = "2"
        ' The string is compared with an Integer by numeric conversion, so "4", the Start value of
        ' a disabled service, shows the link and any other number hides it.
        If keyValue = 4 Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If
        Try

            'Gets the registry key I want to work with
            Dim regKey As RegistryKey =
            My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\Services\srservice")

            'Checks if the key is there
            If regKey IsNot Nothing Then
                'Set it to true if it IS there
                exists = True
                regKey.Close()
            End If
        Finally
            My.Computer.Registry.LocalMachine.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Backs up in phases, each done for all nine files before the next starts: export, compress,
    ''' delete the exports, copy into the backup folder, delete the compressed copies. The bar runs
    ''' from 1 to 12 over twelve steps, so it is already full before the last step.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Form6.Text = "Backing Up..."
        Form6.Show()
        Me.UseWaitCursor = True
        Form6.ProgressBar1.Style = ProgressBarStyle.Continuous
        Form6.ProgressBar1.Minimum = 1
        Form6.ProgressBar1.Maximum = 12
        Form6.ProgressBar1.Value = 1
        Form6.ProgressBar1.Step = 1

        backdir = My.Computer.FileSystem.CurrentDirectory
        ' CreateDirectory does nothing when the folder already exists, so a second backup
        ' overwrites the first one file by file.
        My.Computer.FileSystem.CreateDirectory(backdir & "\backup")
        Form6.ProgressBar1.PerformStep()
        ' Wait True blocks until Regedit exits, so each export is complete before CompressFile
        ' reads it. Regedit /e writes the named key and all its subkeys as a .reg file.
        Shell("Regedit /e C:\HKLM.REG ""HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        Shell("Regedit /e C:\HKLMM.REG ""HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        Shell("Regedit /e C:\HKCU.REG ""HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        Shell("Regedit /e C:\HKLMS.REG ""HKEY_CURRENT_USER\Control Panel""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        Shell("Regedit /e C:\HKUS.REG ""HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        Shell("Regedit /e C:\HKUSD.REG ""HKEY_USERS\.DEFAULT\Control Panel""", AppWinStyle.Hide, True)
        Shell("Regedit /e C:\HKUMP.REG ""HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences""", AppWinStyle.Hide, True)
        Shell("Regedit /e C:\HKUWMP.REG ""HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\WindowsMediaPlayer""", AppWinStyle.Hide, True)
        Shell("Regedit /e C:\HKUMPR.REG ""HKEY_CURRENT_USER\Software\Policies\Microsoft\Preferences""", AppWinStyle.Hide, True)
        Form6.ProgressBar1.PerformStep()
        ' Each export maps to one fixed archive name. The restore expands these archives to Mz1 to
        ' Mz9 in this same order, so imports follow the export order.
        CompressFile("C:\HKLM.REG", "c:\HKLMa.rar")
        CompressFile("C:\HKLMM.REG", "c:\HKLMb.rar")
        CompressFile("C:\HKCU.REG", "c:\HKLUa.rar")
        CompressFile("C:\HKLMS.REG", "c:\HKCUb.rar")
        CompressFile("C:\HKUS.REG", "c:\HKCUIE.rar")
        CompressFile("C:\HKUSD.REG", "c:\HKCUCP.rar")
        CompressFile("C:\HKUMP.REG", "c:\HKCU1.rar")
        CompressFile("C:\HKUWMP.REG", "c:\HKCU2.rar")
        CompressFile("C:\HKUMPR.REG", "c:\HKCU3.rar")

        Form6.ProgressBar1.PerformStep()
        ' DeletePermanently skips the Recycle Bin, and OnlyErrorDialogs shows a dialog only when a
        ' delete fails.
        My.Computer.FileSystem.DeleteFile("C:\HKLM.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKLMM.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKCU.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKLMS.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKUS.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKUSD.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKUMP.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKUWMP.REG", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("C:\HKUMPR.REG", OnlyErrorDialogs, DeletePermanently)

        Form6.ProgressBar1.PerformStep()
        My.Computer.FileSystem.CopyFile("c:\HKLMa.rar", backdir & "\backup\HKLMa.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKLMb.rar", backdir & "\backup\HKLMb.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKLUa.rar", backdir & "\backup\HKLUa.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKCUb.rar", backdir & "\backup\HKCUb.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKCUIE.rar", backdir & "\backup\HKCUIE.rar", True)
        ' HKCUCP.rar is stored as HKCUD.rar. The restore handler checks for and copies HKCUD.rar,
        ' so these names must change together.
        My.Computer.FileSystem.CopyFile("c:\HKCUCP.rar", backdir & "\backup\HKCUD.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKCU1.rar", backdir & "\backup\HKCU1.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKCU2.rar", backdir & "\backup\HKCU2.rar", True)
        My.Computer.FileSystem.CopyFile("c:\HKCU3.rar", backdir & "\backup\HKCU3.rar", True)
        Form6.ProgressBar1.PerformStep()
        My.Computer.FileSystem.DeleteFile("c:\HKLMa.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKLMb.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKLUa.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCUb.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCUIE.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCUCP.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCU1.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCU2.rar", OnlyErrorDialogs, DeletePermanently)
        My.Computer.FileSystem.DeleteFile("c:\HKCU3.rar", OnlyErrorDialogs, DeletePermanently)
        Form6.ProgressBar1.PerformStep()
        ' Checks the folder again so the restore button becomes usable right after the first
        ' backup.
        backdir = My.Computer.FileSystem.CurrentDirectory
        Dim backdirect As String = backdir & "\backup"
        Dim backdirectExist As Boolean = My.Computer.FileSystem.DirectoryExists(backdirect)
        If backdirectExist = True Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        Me.UseWaitCursor = False
        Form6.ProgressBar1.PerformStep()
        MsgBox("The backup file, created successfully!")
        Form6.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Restores only when the backup folder and all nine archives exist; any missing one gives the
    ''' same corrupted message. The archives are copied to drive C, expanded to Mz1.reg to Mz9.reg,
    ''' deleted, and imported, and Timer1 then deletes the .reg files.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form6.ProgressBar1.Style = ProgressBarStyle.Continuous
        Form6.ProgressBar1.Minimum = 1
        Form6.ProgressBar1.Maximum = 66
        Form6.ProgressBar1.Value = 1
        Form6.ProgressBar1.Step = 1
        backdir = My.Computer.FileSystem.CurrentDirectory
        Dim backdirect As String = backdir & "\backup"
        Dim backdirectExist As Boolean = My.Computer.FileSystem.DirectoryExists(backdirect)
        ' These names must match the destinations the backup handler copies to, including
        ' HKCUD.rar.
        Dim b1 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKLMa.rar")
        Dim b2 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKLMb.rar")
        Dim b3 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKLUa.rar")
        Dim b4 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCUb.rar")
        Dim b5 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCUIE.rar")
        Dim b6 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCUD.rar")
        Dim b7 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCU1.rar")
        Dim b8 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCU2.rar")
        Dim b9 As Boolean = My.Computer.FileSystem.FileExists(backdir & "\backup\HKCU3.rar")
        Form6.ProgressBar1.PerformStep()
        If backdirectExist = True Then
            If b1 = True And b2 = True And b3 = True And b4 = True And b5 = True And b6 = True And b7 = True And b8 = True And b9 = True Then
                Form6.Text = "Restoring..."
                Form6.Show()
                Me.UseWaitCursor = True
                Form6.ProgressBar1.Style = ProgressBarStyle.Continuous
                Form6.ProgressBar1.Minimum = 1
                Form6.ProgressBar1.Maximum = 55
                ' Resetting to 1 after the earlier step, with Maximum at 55, makes the bar end
                ' exactly full. The five steps below bring it to 6, and the 49 ticks at intervals
                ' 10 to 490 add one each, reaching 55.
                Form6.ProgressBar1.Value = 1
                Form6.ProgressBar1.Step = 1
                ' The first tick comes 10 ms after Start. The tick handler then adds 10 each time
                ' until the interval reaches 500.
                Timer1.Interval = 10
                Form6.ProgressBar1.PerformStep()
                Form6.ProgressBar1.PerformStep()
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKLMa.rar", "c:\HKLMa.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKLMb.rar", "c:\HKLMb.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKLUa.rar", "c:\HKLUa.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCUb.rar", "c:\HKCUb.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCUIE.rar", "c:\HKCUIE.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCUD.rar", "c:\HKCUD.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCU1.rar", "c:\HKCU1.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCU2.rar", "c:\HKCU2.rar", True)
                My.Computer.FileSystem.CopyFile(backdir & "\backup\HKCU3.rar", "c:\HKCU3.rar", True)
                Form6.ProgressBar1.PerformStep()
                ' Mz6.reg is expanded from HKCUD.rar, the archive the backup wrote from
                ' HKCUCP.rar.
                DecompressFile("c:\HKLMa.rar", "c:\Mz1.reg")
                DecompressFile("c:\HKLMb.rar", "c:\Mz2.reg")
                DecompressFile("c:\HKLUa.rar", "c:\Mz3.reg")
                DecompressFile("c:\HKCUb.rar", "c:\Mz4.reg")
                DecompressFile("c:\HKCUIE.rar", "c:\Mz5.reg")
                DecompressFile("c:\HKCUD.rar", "c:\Mz6.reg")
                DecompressFile("c:\HKCU1.rar", "c:\Mz7.reg")
                DecompressFile("c:\HKCU2.rar", "c:\Mz8.reg")
                DecompressFile("c:\HKCU3.rar", "c:\Mz9.reg")
                Form6.ProgressBar1.PerformStep()
                My.Computer.FileSystem.DeleteFile("c:\HKLMa.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKLMb.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKLUa.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCUb.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCUIE.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCUD.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCU1.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCU2.rar", OnlyErrorDialogs, DeletePermanently)
                My.Computer.FileSystem.DeleteFile("c:\HKCU3.rar", OnlyErrorDialogs, DeletePermanently)
                Form6.ProgressBar1.PerformStep()
                ' Regedit /s imports without prompting. Each import is awaited before the next
                ' starts, so none is still running when the tick handler deletes the .reg files.
                Shell("Regedit /s c:\Mz1.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz2.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz3.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz4.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz5.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz6.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz7.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz8.reg", AppWinStyle.Hide, True)
                Shell("Regedit /s c:\Mz9.reg", AppWinStyle.Hide, True)
                ' The tick handler then waits through growing intervals (10, 20, ... 490 ms, then
                ' 500 ms), about 12.75 s in total, before deleting the .reg files.
                Timer1.Start()
            Else
                MsgBox("Τhe Backup file is corrupted")
            End If
        Else
            MsgBox("Τhe Backup file is corrupted")
        End If
    End Sub

    ''' <summary>
    ''' Starts the System Restore program without waiting for it. Which path is used depends on
    ''' whether the srservice key was found at load.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim strName As String
        strName = Environment.SystemDirectory
        If exists = False Then
            Shell(strName & "\rstrui.exe", AppWinStyle.MinimizedFocus)
        Else
            Shell(strName & "\restore\rstrui.exe", AppWinStyle.MinimizedFocus)
        End If
    End Sub

    ''' <summary>
    ''' Runs 50 times per restore. The first 49 ticks each add 10 ms to the interval and advance the
    ''' progress bar; the tick that finds 500 deletes the nine .reg files, stops the timer, and
    ''' closes the progress form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The test is for equality, so the interval must start at a multiple of 10 no greater than
        ' 500. Button1 sets it to 10 before each start.
        If Timer1.Interval = 500 Then
            My.Computer.FileSystem.DeleteFile("c:\Mz1.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz2.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz3.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz4.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz5.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz6.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz7.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz8.reg", OnlyErrorDialogs, DeletePermanently)
            My.Computer.FileSystem.DeleteFile("c:\Mz9.reg", OnlyErrorDialogs, DeletePermanently)
            Timer1.Stop()
            Me.UseWaitCursor = False
            MsgBox("The backup, file restored successfully! Please restart your computer.")
            Form6.Close()
        Else
            Timer1.Interval = Timer1.Interval + 10
            Form6.ProgressBar1.PerformStep()
        End If
    End Sub


    ''' <summary>
    ''' Tries to start RpcSs when its Start value is 4, and srservice when its value is 4 or 3.
    ''' Whatever happens there, it then sets both Start values to 2.
    ''' </summary>
    Private Sub Restore_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim keyValue2 As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RpcSs", "Start", "2")
        ' Windows refuses to start a service that its service manager still holds as disabled; the
        ' Start values written below then start it at the next boot.
        Try
            ' keyValue2 is compared numerically; a missing value reads as the default "2", so no
            ' start is tried.
            If keyValue2 = 4 Then
                Dim controller As New _
      ServiceProcess.ServiceController("RpcSs")
                controller.Start()

            End If

            ' keyValue is the value read at load, not read again here. An
            ' InvalidOperationException from any Start call is swallowed, so the Start values
            ' below are still written.
            If keyValue = 4 Then
                Dim controller As New _
      ServiceProcess.ServiceController("srservice")
                controller.Start()
            ElseIf keyValue = 3 Then
                Dim controller As New _
      ServiceProcess.ServiceController("srservice")
                controller.Start()
            End If
        Catch ex As InvalidOperationException
        End Try
        ' Writes a DWord of 2 for both services even when they were already enabled. The link is
        ' not hidden afterwards, since keyValue still holds the value read at load.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\srservice", "Start", "2", RegistryValueKind.DWord)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RpcSs", "Start", "2", RegistryValueKind.DWord)
        MsgBox("Windows System Restore Service Is Now Enabled!")
    End Sub
End Class
End Namespace
