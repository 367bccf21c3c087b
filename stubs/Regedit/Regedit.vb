' Stand-in for the Windows program Regedit, on Mono's registry: does what the program asks of it,
'     Regedit /e FILE "KEY"   writes KEY and its subkeys to FILE in the .reg text format
'     Regedit /s FILE         writes the keys and values of such a file into the registry
' and exits 1 with an error message for anything else, or for a KEY that is not there, for which
' it writes no file, as Windows' Regedit does.
Module Regedit

    Function Main(ByVal args As String()) As Integer
        Try
            If args.Length = 3 AndAlso args(0).Equals("/e", StringComparison.OrdinalIgnoreCase) Then
                Dim lines As New List(Of String) From {"Windows Registry Editor Version 5.00"}
                Dim key As RegistryKey = OpenKey(args(2), False)
                If key Is Nothing Then Throw New ArgumentException("Cannot export " & args(1) & ": there is no key " & args(2) & ".")
                Export(key, lines)
                File.WriteAllText(args(1), String.Join(vbCrLf, lines) & vbCrLf, Encoding.Unicode)
            ElseIf args.Length = 2 AndAlso args(0).Equals("/s", StringComparison.OrdinalIgnoreCase) Then
                Import(File.ReadAllLines(args(1)))
            Else
                Throw New ArgumentException("Only 'Regedit /e FILE KEY' and 'Regedit /s FILE' are supported.")
            End If
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("ERROR: " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>Opens (or creates) a key by its full name, HKEY_LOCAL_MACHINE\... and the like.</summary>
    Function OpenKey(ByVal name As String, ByVal create As Boolean) As RegistryKey
        Dim parts As String() = name.Split(New Char() {"\"c}, 2)
        Dim roots As New Dictionary(Of String, RegistryKey)(StringComparer.OrdinalIgnoreCase) From {
            {"HKEY_CLASSES_ROOT", Registry.ClassesRoot}, {"HKEY_CURRENT_USER", Registry.CurrentUser},
            {"HKEY_LOCAL_MACHINE", Registry.LocalMachine}, {"HKEY_USERS", Registry.Users}, {"HKEY_CURRENT_CONFIG", Registry.CurrentConfig}}
        If Not roots.ContainsKey(parts(0)) Then Throw New ArgumentException("Unknown root key: " & parts(0))
        If parts.Length = 1 Then Return roots(parts(0))
        Return If(create, roots(parts(0)).CreateSubKey(parts(1)), roots(parts(0)).OpenSubKey(parts(1)))
    End Function

    ''' <summary>Adds the key's section, a blank line and [NAME] then its values, and its subkeys' sections.</summary>
    Sub Export(ByVal key As RegistryKey, ByVal lines As List(Of String))
        lines.Add("")
        lines.Add("[" & key.Name & "]")
        For Each name As String In key.GetValueNames()
            lines.Add(If(name = "", "@", Quoted(name)) & "=" & Data(key, name))
        Next
        For Each subName As String In key.GetSubKeyNames()
            Export(key.OpenSubKey(subName), lines)
        Next
    End Sub

    Function Data(ByVal key As RegistryKey, ByVal name As String) As String
        Dim value As Object = key.GetValue(name, Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames)
        Select Case key.GetValueKind(name)
            Case RegistryValueKind.String : Return Quoted(CStr(value))
            Case RegistryValueKind.DWord : Return "dword:" & CInt(value).ToString("x8")
            Case RegistryValueKind.QWord : Return "hex(b):" & HexBytes(BitConverter.GetBytes(CLng(value)))
            Case RegistryValueKind.ExpandString : Return "hex(2):" & HexBytes(Encoding.Unicode.GetBytes(CStr(value) & vbNullChar))
            Case RegistryValueKind.MultiString : Return "hex(7):" & HexBytes(Encoding.Unicode.GetBytes(String.Join(vbNullChar, CType(value, String())) & vbNullChar & vbNullChar))
            Case Else : Return "hex:" & HexBytes(CType(value, Byte()))
        End Select
    End Function

    Function HexBytes(ByVal bytes As Byte()) As String
        Return String.Join(",", bytes.Select(Function(b) b.ToString("x2")))
    End Function

    Function Quoted(ByVal text As String) As String
        Return """" & text.Replace("\", "\\").Replace("""", "\""") & """"
    End Function

    ''' <summary>Reads the quoted text that starts at index at, and moves at past its closing quote.</summary>
    Function Unquoted(ByVal line As String, ByRef at As Integer) As String
        Dim text As New StringBuilder()
        at += 1
        While line(at) <> """"c
            If line(at) = "\"c Then at += 1
            text.Append(line(at))
            at += 1
        End While
        at += 1
        Return text.ToString()
    End Function

    ''' <summary>Creates the key of each [NAME] section and sets the NAME=DATA values under it.</summary>
    Sub Import(ByVal lines As String())
        Dim key As RegistryKey = Nothing
        For Each line As String In lines
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                key = OpenKey(line.Substring(1, line.Length - 2), True)
            ElseIf key IsNot Nothing AndAlso (line.StartsWith("@=") OrElse line.StartsWith("""")) Then
                Dim at As Integer = 1
                Dim name As String = ""
                If line.StartsWith("""") Then at = 0 : name = Unquoted(line, at)
                Dim data As String = line.Substring(at + 1)
                Dim start As Integer = 0
                If data.StartsWith("""") Then
                    key.SetValue(name, Unquoted(data, start), RegistryValueKind.String)
                ElseIf data.StartsWith("dword:") Then
                    key.SetValue(name, Integer.Parse(data.Substring(6), NumberStyles.HexNumber), RegistryValueKind.DWord)
                Else
                    Dim kind As String = data.Substring(0, data.IndexOf(":"c))
                    Dim bytes As Byte() = data.Substring(kind.Length + 1).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
                    Dim text As String = Encoding.Unicode.GetString(bytes).TrimEnd(ChrW(0))
                    Select Case kind
                        Case "hex(b)" : key.SetValue(name, BitConverter.ToInt64(bytes, 0), RegistryValueKind.QWord)
                        Case "hex(2)" : key.SetValue(name, text, RegistryValueKind.ExpandString)
                        Case "hex(7)" : key.SetValue(name, If(text = "", New String() {}, text.Split(ChrW(0))), RegistryValueKind.MultiString)
                        Case Else : key.SetValue(name, bytes, RegistryValueKind.Binary)
                    End Select
                End If
            End If
        Next
    End Sub
End Module
