' Stand-in for the Windows service manager's ServiceController: there is no service manager under
' Mono, so Start only says which service it stands in for starting.
Namespace ServiceProcess

    Public Class ServiceController

        Private ReadOnly serviceName As String

        Public Sub New(ByVal name As String)
            serviceName = name
        End Sub

        Public Sub Start()
            Console.WriteLine("Service manager stand-in: starting service " & serviceName & ".")
        End Sub
    End Class
End Namespace
