''' <summary>
''' Runs every public method of the classes whose names end in "Tests", in the order they are
''' written, on one UI thread, and closes with the "N passed, N failed" line.
''' </summary>
Module TestRunner

    <STAThread()>
    Function Main() As Integer
        ' The tests delete and rewrite the data folder, so they run only in a throwaway HOME.
        If Not filesPath.StartsWith(IO.Path.GetTempPath()) Then
            Console.WriteLine("Run the tests with HOME in " & IO.Path.GetTempPath() & " (sh tests/run.sh does), never the user's.")
            Return 2
        End If
        Dim passed As Integer = 0
        Dim failed As Integer = 0
        ' A test left waiting on a window nobody answers would hang the run; the watchdog ends it.
        Dim current As String = String.Empty
        Dim watchdog As New Threading.Timer(Sub()
                                                Console.WriteLine("FAIL " & current & ": timed out")
                                                Console.WriteLine(passed & " passed, " & (failed + 1) & " failed")
                                                Environment.Exit(1)
                                            End Sub)
        For Each group As Type In GetType(TestRunner).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("Tests")).OrderBy(Function(t) t.Name)
            For Each test In group.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).OrderBy(Function(m) m.MetadataToken)
                current = group.Name & "." & test.Name
                watchdog.Change(90000, Threading.Timeout.Infinite)
                Try
                    test.Invoke(Activator.CreateInstance(group), Nothing)
                    passed += 1
                    Console.WriteLine("ok   " & current)
                Catch ex As Reflection.TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & current & ": " & ex.InnerException.ToString())
                End Try
            Next
        Next
        watchdog.Dispose()
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

End Module
