Imports NUnit.Framework.Api
Imports NUnit.Framework.Interfaces
Imports NUnit.Framework.Internal

''' <summary>
''' Runs the tests of this assembly on the main thread and ends with the line "N passed, N failed".
''' An argument, where given, is a regular expression that picks tests by full name.
''' </summary>
Module Programa

    ''' <summary>The console as it was before NUnit captured it for the tests' own output.</summary>
    Private Saida As IO.TextWriter = Console.Out

    Private Class Ouvinte
        Implements ITestListener

        Public Sub TestStarted(ByVal test As ITest) Implements ITestListener.TestStarted
        End Sub

        Public Sub TestFinished(ByVal result As ITestResult) Implements ITestListener.TestFinished
            If Not result.Test.IsSuite Then
                Saida.WriteLine("{0} {1}", result.ResultState.Status, result.FullName)
                If result.FailCount > 0 Then Saida.WriteLine(result.Message & vbLf & result.StackTrace)
            End If
        End Sub

        Public Sub TestOutput(ByVal output As TestOutput) Implements ITestListener.TestOutput
        End Sub

        Public Sub SendMessage(ByVal message As TestMessage) Implements ITestListener.SendMessage
        End Sub
    End Class

    <STAThread()>
    Function Main(ByVal args() As String) As Integer
        Dim executor As New NUnitTestAssemblyRunner(New DefaultTestAssemblyBuilder())
        Dim filtro As TestFilter = TestFilter.Empty

        executor.Load(GetType(Programa).Assembly, New Dictionary(Of String, Object) From {{"RunOnMainThread", True}})
        If args.Length > 0 Then
            filtro = TestFilter.FromXml("<filter><test re=""1"">" & Security.SecurityElement.Escape(args(0)) & "</test></filter>")
        End If
        Dim resultado As ITestResult = executor.Run(New Ouvinte(), filtro)
        Console.WriteLine("{0} passed, {1} failed", resultado.PassCount, resultado.FailCount)
        Return If(resultado.FailCount = 0 AndAlso resultado.PassCount > 0, 0, 1)
    End Function

End Module
