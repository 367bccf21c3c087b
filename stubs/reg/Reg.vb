' Stand-in for the Windows program reg, on Mono's registry: does what the program asks of it,
'     reg Add KEY /v NAME [/t REG_DWORD|REG_SZ] /d DATA [/f]
' and exits 1 with an error message for anything else.
Module Reg

    Function Main(ByVal args As String()) As Integer
        Try
            If args.Length < 2 OrElse Not args(0).Equals("add", StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentException("Only 'reg Add KEY /v NAME /t TYPE /d DATA' is supported.")
            End If
            Dim name As String = ""
            Dim type As String = "REG_SZ"
            Dim data As String = ""
            For i As Integer = 2 To args.Length - 1
                Select Case args(i).ToLowerInvariant()
                    Case "/v" : i += 1 : name = args(i)
                    Case "/t" : i += 1 : type = args(i).ToUpperInvariant()
                    Case "/d" : i += 1 : data = args(i)
                    Case "/f"
                    Case Else : Throw New ArgumentException("Invalid parameter: " & args(i))
                End Select
            Next
            Select Case type
                Case "REG_DWORD" : Registry.SetValue(FullKey(args(1)), name, Integer.Parse(data), RegistryValueKind.DWord)
                Case "REG_SZ" : Registry.SetValue(FullKey(args(1)), name, data, RegistryValueKind.String)
                Case Else : Throw New ArgumentException("Unsupported type: " & type)
            End Select
            Console.WriteLine("The operation completed successfully.")
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("ERROR: " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>Writes out the short root names (HKLM, HKCU, HKCR, HKU) that reg takes.</summary>
    Function FullKey(ByVal key As String) As String
        Dim root As String = key.Split("\"c)(0).ToUpperInvariant()
        Dim roots As New Dictionary(Of String, String) From {{"HKLM", "HKEY_LOCAL_MACHINE"}, {"HKCU", "HKEY_CURRENT_USER"}, {"HKCR", "HKEY_CLASSES_ROOT"}, {"HKU", "HKEY_USERS"}}
        Return If(roots.ContainsKey(root), roots(root) & key.Substring(root.Length), key)
    End Function
End Module
