Imports System.Reflection

' Runs every public Sub of the test modules (names ending in Tests), prints each result and
' closes with "N passed, N failed"; the exit code is the number of failures.
Module Runner

    <STAThread()>
    Function Main() As Integer
        Dim passed As Integer = 0
        Dim failed As Integer = 0
        For Each t As Type In GetType(Runner).Assembly.GetTypes().Where(Function(x) x.Name.EndsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Static).Where(Function(x) x.DeclaringType Is t AndAlso x.GetParameters().Length = 0)
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                End Try
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return failed
    End Function
End Module

' What the tests share: checks, the main form as the program shows it, and the modal boxes it opens.
Module Check

    Sub IsTrue(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception("expected: " & what)
    End Sub

    Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
    End Sub

    ''' <summary>
    ''' A value as it stands in Mono's registry files: read in a new application domain, since the
    ''' registry this process has opened keeps its keys and does not see other processes' writes.
    ''' </summary>
    Function StoredValue(ByVal key As String, ByVal name As String) As Object
        Dim domain As AppDomain = AppDomain.CreateDomain("registry")
        Try
            domain.SetData("key", key)
            domain.SetData("name", name)
            domain.DoCallBack(AddressOf ReadStoredValue)
            Return domain.GetData("value")
        Finally
            AppDomain.Unload(domain)
        End Try
    End Function

    Private Sub ReadStoredValue()
        Dim domain As AppDomain = AppDomain.CurrentDomain
        domain.SetData("value", Registry.GetValue(CStr(domain.GetData("key")), CStr(domain.GetData("name")), Nothing))
    End Sub

    ''' <summary>The main form, created and shown as the program does it, past its first-run prompt.</summary>
    Function ShowMainForm() As MzUltimateTweaker.Form1
        Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\MzUltimateTweaker", "FormValue", "1")
        Dim f As New MzUltimateTweaker.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs the action and closes each modal window it opens; returns their captions.</summary>
    Function ClosingDialogs(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso Not before.Contains(f) Then
                                           seen.Add(f.Text)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module
