' Runs every public method of the modules whose names end in "Tests", one after another on this
' thread, closing whatever windows a test left open. Prints "N passed, N failed" as its last line
' and returns 1 when any test failed.
Module Runner

    <STAThread()>
    Function Main() As Integer
        Dim passed As Integer = 0
        Dim failed As Integer = 0
        Dim tests = From t In GetType(Runner).Assembly.GetTypes()
                    Where t.Name.EndsWith("Tests")
                    From m In t.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
                    Select m
        For Each test In tests
            Try
                test.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("ok   " & test.DeclaringType.Name & "." & test.Name)
            Catch ex As Reflection.TargetInvocationException
                failed += 1
                Console.WriteLine("FAIL " & test.DeclaringType.Name & "." & test.Name & ": " & ex.InnerException.Message)
            End Try
            For Each window In Application.OpenForms.Cast(Of Form)().ToList()
                window.Close()
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

End Module
