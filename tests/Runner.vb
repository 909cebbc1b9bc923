' Runs each public method of the classes here whose names end in Tests, one after another on this
' thread (the program's windows live on it), and closes with "N passed, N failed".
Module Runner

    <STAThread>
    Function Main() As Integer
        Dim passed, failed As Integer
        For Each fixture As Type In GetType(Runner).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("Tests"))
            For Each test As Reflection.MethodInfo In fixture.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                Try
                    test.Invoke(Activator.CreateInstance(fixture), Nothing)
                    passed += 1
                    Console.WriteLine("passed  " & fixture.Name & "." & test.Name)
                Catch ex As Reflection.TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAILED  " & fixture.Name & "." & test.Name & ": " & ex.InnerException.ToString())
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
