Imports NUnit.Framework.Api
Imports NUnit.Framework.Interfaces
Imports NUnit.Framework.Internal

''' <summary>
''' Runs every test of this assembly, one after another on one thread (the forms' default instances
''' belong to the thread that made them), prints each failure and ends with "N passed, N failed".
''' </summary>
Module Runner
    Function Main() As Integer
        Dim runner As New NUnitTestAssemblyRunner(New DefaultTestAssemblyBuilder())
        runner.Load(GetType(Runner).Assembly, New Dictionary(Of String, Object) From {{"NumberOfTestWorkers", 0}})
        Dim result = runner.Run(New FailurePrinter(), TestFilter.Empty)
        Console.WriteLine($"{result.PassCount} passed, {result.FailCount} failed")
        Return If(result.FailCount = 0, 0, 1)
    End Function

    Private Class FailurePrinter
        Implements ITestListener

        ' The tests' own console output is captured by NUnit and handed back through TestOutput.
        Private ReadOnly console As IO.TextWriter = System.Console.Out

        Public Sub TestFinished(result As ITestResult) Implements ITestListener.TestFinished
            If result.ResultState.Status = TestStatus.Failed AndAlso (Not result.Test.IsSuite OrElse result.ResultState.Site <> FailureSite.Child) Then
                console.WriteLine($"FAILED {result.FullName}: {result.Message}{Environment.NewLine}{result.StackTrace}")
            End If
        End Sub

        Public Sub TestStarted(test As ITest) Implements ITestListener.TestStarted
        End Sub

        Public Sub TestOutput(output As TestOutput) Implements ITestListener.TestOutput
            console.Write(output.Text)
        End Sub

        Public Sub SendMessage(message As TestMessage) Implements ITestListener.SendMessage
        End Sub
    End Class
End Module
