Imports System.ComponentModel
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols
Imports PelvaTia.renbabanben
Imports Xunit

' Each test calls the client class against a stand-in of its own on a free loopback port.
Public Class ServiceTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for every test, so this constructor and Dispose give each test
    ''' its own listener and client.
    ''' </summary>
    Private ReadOnly server As HttpListener
    Private ReadOnly client As New Service()

    Public Sub New()
        Dim port As Integer = FreePort()
        server = StandIn.Start("http://localhost:" & port & "/")
        client.Url = "http://localhost:" & port & "/Service.asmx"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Close()
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ' Subscribes to one Completed event, starts the call and waits for its holder.
    Private Shared Function Answer(Of T As AsyncCompletedEventArgs)(ByVal subscribe As Action(Of EventHandler(Of T)), ByVal start As Action) As T
        ' The handler writes this on the thread that completes the call; it is read here only
        ' after WaitOne has seen the signal.
        Dim received As T = Nothing
        Dim answered As New ManualResetEvent(False)
        subscribe(Sub(sender, e)
                      received = e
                      answered.Set()
                  End Sub)
        start()
        ' If no Completed event arrives within 20 seconds, the test fails here instead of hanging.
        Assert.True(answered.WaitOne(20000), "no answer")
        Return received
    End Function

    <Fact>
    Public Sub VersionOperationGivesTheNumberFromTheDataFile()
        Dim e = Answer(Of buxiugangibanbenCompletedEventArgs)(Sub(h) AddHandler client.buxiugangibanbenCompleted, h, Sub() client.buxiugangibanbenAsync())
        Assert.Equal(122, e.Result)
    End Sub

    <Fact>
    Public Sub UpdateGivesTheDataFileAsDataSet()
        Dim e = Answer(Of UpdateCompletedEventArgs)(Sub(h) AddHandler client.UpdateCompleted, h, Sub() client.UpdateAsync())
        Dim rows = e.Result.Tables("banben").Rows
        Assert.Equal(28, rows.Count)
        Assert.Equal("xianyoubanben", rows(0)("name"))
        Assert.Equal("128", rows(27)("number"))
    End Sub

    <Fact>
    Public Sub LicenceOperationsAreRefusedWithTheServersFault()
        Dim login = Answer(Of dengluCompletedEventArgs)(Sub(h) AddHandler client.dengluCompleted, h, Sub() client.dengluAsync())
        Dim register = Answer(Of zhuceCompletedEventArgs)(Sub(h) AddHandler client.zhuceCompleted, h, Sub() client.zhuceAsync())
        Assert.IsAssignableFrom(Of SoapException)(login.Error)
        Assert.Contains("refuses denglu", login.Error.Message)
        ' Reading Result after a failed call rethrows Error wrapped in a
        ' TargetInvocationException, so the same exception object shows up as InnerException.
        Assert.Same(login.Error, Assert.Throws(Of TargetInvocationException)(Function() login.Result).InnerException)
        Assert.IsAssignableFrom(Of SoapException)(register.Error)
        Assert.Same(register.Error, Assert.Throws(Of TargetInvocationException)(Function() register.Result).InnerException)
    End Sub

    <Fact>
    Public Sub CancelledCallIsCancelledAndHasNoResult()
        ' This listener accepts connections but never replies, so the call is still waiting when
        ' CancelAsync runs.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        client.Url = "http://localhost:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/Service.asmx"
        Dim state As New Object()
        Dim e = Answer(Of xianyoubanbenCompletedEventArgs)(Sub(h) AddHandler client.xianyoubanbenCompleted, h,
                                                           Sub()
                                                               client.xianyoubanbenAsync(state)
                                                               ' CancelAsync matches the pending call by the same
                                                               ' state object, and the Completed event then arrives
                                                               ' with Cancelled set.
                                                               client.CancelAsync(state)
                                                           End Sub)
        silent.Stop()
        Assert.True(e.Cancelled)
        Assert.Same(state, e.UserState)
        ' Result on a cancelled call throws InvalidOperationException instead of returning a
        ' value.
        Assert.Throws(Of InvalidOperationException)(Function() e.Result)
    End Sub

    <Fact>
    Public Sub CallToPortWhereNothingListensFails()
        ' A port just freed by FreePort has no listener, so the connection is refused and Error
        ' holds a WebException.
        client.Url = "http://localhost:" & FreePort() & "/Service.asmx"
        Dim e = Answer(Of BindingCompletedEventArgs)(Sub(h) AddHandler client.BindingCompleted, h, Sub() client.BindingAsync())
        Assert.IsAssignableFrom(Of WebException)(e.Error)
        Assert.Same(e.Error, Assert.Throws(Of TargetInvocationException)(Function() e.Result).InnerException)
    End Sub
End Class
