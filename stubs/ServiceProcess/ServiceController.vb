' Stand-in for the Windows service manager's ServiceController: there is no service manager under
' Mono, so Start only says which service it stands in for starting, and refuses, as Windows does,
' a service whose Start value is 4 (disabled).
Namespace ServiceProcess

    Public Class ServiceController

        Private ReadOnly serviceName As String

        Public Sub New(ByVal name As String)
            serviceName = name
        End Sub

        Public Sub Start()
            If Object.Equals(4, Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\" & serviceName, "Start", Nothing)) Then
                Throw New InvalidOperationException("Cannot start service " & serviceName & ": it is disabled.")
            End If
            Console.WriteLine("Service manager stand-in: starting service " & serviceName & ".")
        End Sub
    End Class
End Namespace
