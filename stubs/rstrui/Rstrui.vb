' Stand-in for the Windows program rstrui.exe, System Restore: there is none under Mono, so it
' says what it stands for and exits.
Module Rstrui

    Sub Main()
        Console.WriteLine("rstrui.exe stand-in: Windows System Restore is not available here.")
    End Sub
End Module
