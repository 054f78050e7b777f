' Calls each operation named on the command line through Service and prints its answer, e.g.
' mono example/bin/Debug/net48/Example.exe xianyoubanben Update denglu
Option Strict Off

Imports System.ComponentModel
Imports System.Data
Imports System.Threading
Imports PelvaTia.renbabanben

Module Example
    ''' <summary>
    ''' Print sets this after each answer and Main waits on it, so the operations run one at a time
    ''' in argument order; being auto-reset, each WaitOne uses up exactly one Set.
    ''' </summary>
    Private ReadOnly Answered As New AutoResetEvent(False)

    Sub Main(ByVal args() As String)
        Dim client As New Service()
        For Each name As String In args
            ' The argument must match an event of Service named with "Completed" appended; for any
            ' other name GetEvent returns Nothing.
            Dim completed = client.GetType().GetEvent(name & "Completed")
            ' Print can serve every Completed event because each event's argument type derives
            ' from AsyncCompletedEventArgs, and GetMethod finds it only because it is Public.
            completed.AddEventHandler(client, [Delegate].CreateDelegate(completed.EventHandlerType, GetType(Example).GetMethod("Print")))
            ' The operation name is also passed as the user state, which Print gets back as
            ' e.UserState to label the line it writes.
            CallByName(client, name & "Async", CallType.Method, name)
            Answered.WaitOne()
        Next
    End Sub

    Public Sub Print(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        ' Each Completed argument type declares its own Result, so it is reached late-bound
        ' through Object, which Option Strict Off allows.
        Dim answer As Object = e
        If e.Error IsNot Nothing Then
            Console.WriteLine(e.UserState & ": " & e.Error.Message)
        ElseIf TypeOf answer.Result Is DataSet Then
            Console.WriteLine(e.UserState & ": " & answer.Result.GetXml())
        Else
            Console.WriteLine(e.UserState & ": " & answer.Result)
        End If
        Answered.Set()
    End Sub
End Module
