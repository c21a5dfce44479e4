' Calls one operation of RalreVik_Service from the command line and prints its reply:
'   Example.exe [--async] <operation> [field=value ...]
Imports System.ComponentModel
Imports System.Threading
Imports RalreVik.cynotec

Module Program
    Private completed As AsyncCompletedEventArgs
    ''' <summary>
    ''' Starts unsignalled and is never reset, so a run waits for exactly one completion. If the
    ''' event never fires, WaitOne blocks forever.
    ''' </summary>
    Private ReadOnly done As New ManualResetEvent(False)

    Function Main(ByVal args As String()) As Integer
        Try
            ' Only an exact, case-sensitive "--async" in first place selects the event path. With
            ' no arguments, rest is empty and rest(0) throws, giving exit code 1.
            Dim isAsync As Boolean = args.Length > 0 AndAlso args(0) = "--async"
            Dim rest As String() = args.Skip(If(isAsync, 1, 0)).ToArray()
            Dim operation As String = rest(0)
            Dim service As New RalreVik_Service()
            ' For operation getBalance the type looked up is RalreVik.cynotec.getBalanceInput, and
            ' the True argument makes a wrong name throw.
            Dim input As Object = Activator.CreateInstance(GetType(RalreVik_Service).Assembly.GetType("RalreVik.cynotec." & operation & "Input", True))
            For Each pair As String In rest.Skip(1)
                Dim at As Integer = pair.IndexOf("="c)
                ' An argument without "=" gives at = -1, and Substring(0, -1) throws.
                CallByName(input, pair.Substring(0, at), CallType.Let, pair.Substring(at + 1))
            Next
            Dim result As Object()
            If isAsync Then
                Dim completedEvent As Reflection.EventInfo = GetType(RalreVik_Service).GetEvent(operation & "Completed")
                ' CreateDelegate accepts OnCompleted because its e parameter is a base type of the
                ' event's args class.
                completedEvent.AddEventHandler(service, [Delegate].CreateDelegate(completedEvent.EventHandlerType, GetType(Program).GetMethod("OnCompleted")))
                ' The operation name is passed as the user state token.
                CallByName(service, operation & "Async", CallType.Method, input, operation)
                done.WaitOne()
                If completed.Error IsNot Nothing Then Throw completed.Error
                result = CallByName(completed, "Result", CallType.Get)
            Else
                result = CallByName(service, operation, CallType.Method, input)
            End If
            ' A Nothing result makes For Each throw, which ends in exit code 1.
            For Each item As Object In result
                Console.WriteLine(item)
            Next
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    Public Sub OnCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        completed = e
        done.Set()
    End Sub
End Module
