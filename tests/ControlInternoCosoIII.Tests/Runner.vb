''' <summary>
''' Runs every [Fact] of this assembly on the main thread, one after the other, as the program's
''' windows need; an argument keeps only the tests whose name holds it.
''' </summary>
Module Runner

    <STAThread>
    Function Main(args As String()) As Integer
        Dim passed = 0, failed = 0
        For Each t In GetType(Runner).Assembly.GetTypes().OrderBy(Function(x) x.Name)
            For Each m In t.GetMethods().Where(Function(x) x.GetCustomAttributes(GetType(FactAttribute), True).Any())
                Dim name = t.Name & "." & m.Name
                If args.Length > 0 AndAlso Not name.Contains(args(0)) Then Continue For
                Dim instance = Activator.CreateInstance(t)
                Try
                    m.Invoke(instance, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As Reflection.TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & ex.InnerException.ToString())
                Finally
                    TryCast(instance, IDisposable)?.Dispose()
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0 AndAlso passed > 0, 0, 1)
    End Function

End Module
