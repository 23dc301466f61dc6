Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports New_File_Encrypter

'Runs every public method of the *Tests modules on the main thread, as the form needs.
Module Runner
    Function Main() As Integer
        Dim registry As String = Path.Combine(Path.GetTempPath(), "fereg" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", registry)
        Dim passed, failed As Integer
        For Each t As Type In GetType(Runner).Assembly.GetTypes()
            If Not t.Name.EndsWith("Tests") Then Continue For
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception("expected: " & what)
    End Sub

    'A new trial: no start date kept yet.
    Sub NewTrial()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ZalreNix", False)
    End Sub

    'A trial started on startDate, kept as the form keeps it; a different installedOn tampers with it.
    Sub StartTrialOn(ByVal startDate As Date, Optional ByVal installedOn As Date = Nothing)
        If installedOn = Nothing Then installedOn = startDate
        NewTrial()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\ZalreNix")
        key.SetValue("StartDate", New FileEncrypterLib.SeldetecValvavex.FileEncrypter().DateEncryption(CStr(startDate)))
        key.SetValue("Installation", installedOn.Day)
        key.SetValue("Register", installedOn.Month)
        key.Close()
    End Sub

    Function StoredStartDate() As String
        Return Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix").GetValue("StartDate")
    End Function

    'The program as its user starts it: the form shown and loaded.
    Function OpenForm() As FileEncrypter
        Dim form As New FileEncrypter
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    'Runs action; each modal window it opens is answered: a message box is closed and its message
    'kept, another window (a file or folder dialog) is handed to respond. Returns the last message.
    Function Answer(ByVal action As Action, Optional ByVal respond As Action(Of Form) = Nothing) As String
        Dim seen As String = Nothing
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each window As Form In Application.OpenForms
                                       If Not window.Modal OrElse answered.Contains(window) Then Continue For
                                       answered.Add(window)
                                       Dim message As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If message IsNot Nothing Then seen = message.GetValue(window)
                                       If message Is Nothing And respond IsNot Nothing Then respond(window) Else window.Close()
                                       Exit For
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

    'A folder of its own for one test, with no dot or underscore in its path.
    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fetest" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module
