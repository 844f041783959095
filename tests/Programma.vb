Imports Xunit.Runners

''' <summary>
''' Runs this assembly's tests in-process and ends with "N passed, N failed".
''' </summary>
Module Programma

    ''' <summary>
    ''' Returns the process exit code: 0 only when at least one test passed and none failed, so an
    ''' empty run also counts as failure.
    ''' </summary>
    Function Main() As Integer
        Dim Passati As Integer = 0
        Dim Falliti As Integer = 0
        Dim Finito As New Threading.ManualResetEvent(False)
        Using Esecutore As AssemblyRunner = AssemblyRunner.WithoutAppDomain(GetType(Programma).Assembly.Location)
            Esecutore.OnTestPassed = Sub(Info) Passati += 1
            Esecutore.OnTestFailed = Sub(Info)
                                         Falliti += 1
                                         Console.WriteLine("FAIL " & Info.TestDisplayName & ": " & Info.ExceptionMessage & vbLf & Info.ExceptionStackTrace)
                                     End Sub
            Esecutore.OnExecutionComplete = Sub(Info) Finito.Set()
            ' Tests run one after another because they share module flags and form instances that
            ' Ricomincia resets.
            Esecutore.Start(parallel:=False)
            Finito.WaitOne()
            ' The completion callback can arrive before the runner reports Idle, so this waits
            ' before Using disposes it.
            Do While Esecutore.Status <> AssemblyRunnerStatus.Idle
                Threading.Thread.Sleep(100)
            Loop
        End Using
        Console.WriteLine(Passati & " passed, " & Falliti & " failed")
        Return If(Falliti = 0 And Passati > 0, 0, 1)
    End Function
End Module
