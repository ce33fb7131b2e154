Imports Xunit.Runners

' Runs the tests in this process, whose entry assembly is this one: Mono then reads the program's
' settings from tests/App.config, as the program reads them from its own configuration.
Module Lanceur
    Function Main() As Integer
        Dim fin As New Threading.ManualResetEvent(False)
        Dim echecs = 0
        Using runner = AssemblyRunner.WithoutAppDomain(GetType(Lanceur).Assembly.Location)
            runner.OnTestFailed = Sub(i) Console.WriteLine("[FAIL] {0}{1}{2}{1}{3}", i.TestDisplayName, Environment.NewLine, i.ExceptionMessage, i.ExceptionStackTrace)
            ' An error outside a test (a class that cannot be built or cleaned up) fails the run too.
            runner.OnErrorMessage = Sub(i)
                                        echecs += 1
                                        Console.WriteLine("[ERROR] {0}{1}{2}", i.ExceptionMessage, Environment.NewLine, i.ExceptionStackTrace)
                                    End Sub
            runner.OnExecutionComplete = Sub(i)
                                             echecs += i.TestsFailed
                                             Console.WriteLine("Total: {0}, Failed: {1}, Skipped: {2}, Time: {3}s", i.TotalTests, i.TestsFailed, i.TestsSkipped, i.ExecutionTime)
                                             fin.Set()
                                         End Sub
            runner.Start()
            fin.WaitOne()
            Do While runner.Status <> AssemblyRunnerStatus.Idle
                Threading.Thread.Sleep(50)
            Loop
        End Using
        Return If(echecs = 0, 0, 1)
    End Function
End Module
