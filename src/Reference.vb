Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The client of the web service. Each result holder below belongs to one operation here:
''' {op}Async starts the call, and {op}Completed hands its holder to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Builds a client bound to one fixed endpoint. The base class reads Url each time a request is
    ''' sent, so a caller can assign another Url on the instance after construction and before
    ''' calling any operation. Every later operation on that instance, synchronous or asynchronous,
    ''' then goes to the new address.
    ''' </summary>
    Public Sub New()
        ' Visual Basic requires the base constructor to be the first statement. It sets up the
        ' protocol defaults, and the Url assignment below then overrides one of them.
        MyBase.New
        ' Nothing else in this class assigns Url. An instance whose Url callers leave alone
        ' therefore sends every operation to this one endpoint.
        Me.Url = "http://localhost:8080/Service.asmx"
    End Sub
    
    ''' <summary>
    ''' The inherited CancelAsync is Protected, so Shadows republishes it here as Public with the
    ''' same signature. Pass the same object that was given as userState to one of the {op}Async
    ''' methods. That call, if still running, then completes with Cancelled set, and its holder's
    ''' Result throws InvalidOperationException instead of returning a value.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' fanhuiCompleted fires once for each fanhuiAsync call, whether the call succeeded, failed or
    ''' was cancelled. Handlers run through the AsyncOperation the base class captured when
    ''' fanhuiAsync was called. A call started on a Windows Forms or WPF UI thread therefore
    ''' delivers its result on that thread. With no handler attached, the outcome, error included,
    ''' is dropped.
    ''' </summary>
    Public Event fanhuiCompleted As System.EventHandler(Of fanhuiCompletedEventArgs)
    
    ''' <summary>
    ''' The action string here is sent as the request's SOAP action. Invoke and InvokeAsync find
    ''' this method's SOAP settings by the name string passed to them. The VB method name, the
    ''' "fanhui" string below and this attribute therefore have to change together.
    ''' </summary>
    <SoapDocumentMethodAttribute("http://tempuri.org/fanhui")>  _
    Public Function fanhui() As String
        ' Blocks the calling thread until the reply arrives or the inherited Timeout passes. New
        ' Object(-1) {} is an empty array, so the request carries no parameters. Invoke puts the
        ' return value at index 0 and reads it from the XML as a String because that is the
        ' declared return type. A SOAP fault or a transport failure throws out of Invoke, so a
        ' failed call returns no value.
        Return CType(Me.Invoke("fanhui", New Object(-1) {})(0),String)
    End Function
    
    ''' <summary>
    ''' Returns at once, and the outcome arrives later through fanhuiCompleted. userState comes back
    ''' unchanged as e.UserState and is the key CancelAsync looks for. Two calls running at the same
    ''' time should get different objects if they must be told apart or cancelled one by one.
    ''' </summary>
    Public Sub fanhuiAsync(Optional ByVal userState As Object = Nothing)
        ' AddressOf binds the private handler below as the completion callback. The same name
        ' string as the synchronous call is used, so both paths share one set of SOAP settings and
        ' one return type.
        Me.InvokeAsync("fanhui", New Object(-1) {}, AddressOf Me.OnfanhuiOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs only as the callback given by fanhuiAsync. It turns the base class's general
    ''' InvokeCompletedEventArgs into the typed fanhuiCompletedEventArgs, so handlers get a String
    ''' Result rather than an Object array.
    ''' </summary>
    Private Sub OnfanhuiOperationCompleted(ByVal arg As Object)
        ' CType on a reference type throws InvalidCastException for any other object. The base
        ' class hands these callbacks an InvokeCompletedEventArgs.
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        ' Results is passed on without being read, so an error or cancellation does not throw
        ' here; it surfaces only when a handler reads Result. Every handler attached to
        ' fanhuiCompleted receives this same holder object.
        RaiseEvent fanhuiCompleted(Me, New fanhuiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    ''' <summary>
    ''' Carries one xingcaifanhuiCompletedEventArgs per xingcaifanhuiAsync call. Subscribe before
    ''' starting the call, because nothing on the client keeps the outcome for a handler attached
    ''' later.
    ''' </summary>
    Public Event xingcaifanhuiCompleted As System.EventHandler(Of xingcaifanhuiCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xingcaifanhui")>  _
    Public Function xingcaifanhui() As String
        ' Same pattern as fanhui, under the operation name "xingcaifanhui". The String cast passes
        ' a Nothing reply through as Nothing, so test for it before calling String members on the
        ' result.
        Return CType(Me.Invoke("xingcaifanhui", New Object(-1) {})(0),String)
    End Function
    
    Public Sub xingcaifanhuiAsync(Optional ByVal userState As Object = Nothing)
        ' The handler named here must be the one that raises xingcaifanhuiCompleted. Pointing it
        ' at another operation's handler would deliver this reply to the wrong subscribers in the
        ' wrong holder type.
        Me.InvokeAsync("xingcaifanhui", New Object(-1) {}, AddressOf Me.OnxingcaifanhuiOperationCompleted, userState)
    End Sub
    
    Private Sub OnxingcaifanhuiOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xingcaifanhuiCompleted(Me, New xingcaifanhuiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    ''' <summary>
    ''' A zhaohuiCompleted handler runs after zhaohuiAsync has already returned. An exception thrown
    ''' inside a handler therefore rises on the context that runs the handler, not out of
    ''' zhaohuiAsync.
    ''' </summary>
    Public Event zhaohuiCompleted As System.EventHandler(Of zhaohuiCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/zhaohui")>  _
    Public Function zhaohui() As String
        ' On a UI thread this synchronous call freezes the window for the whole round trip.
        ' zhaohuiAsync with the zhaohuiCompleted event does the same work without blocking.
        Return CType(Me.Invoke("zhaohui", New Object(-1) {})(0),String)
    End Function
    
    Public Sub zhaohuiAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("zhaohui", New Object(-1) {}, AddressOf Me.OnzhaohuiOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds a new holder for each completion, so two zhaohuiAsync calls running side by side
    ''' never share a result. Tell them apart by e.UserState.
    ''' </summary>
    Private Sub OnzhaohuiOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent zhaohuiCompleted(Me, New zhaohuiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    ''' <summary>
    ''' Paired with xingcaizhaohuiAsync. Like the other String operations above, its handlers
    ''' receive a String Result.
    ''' </summary>
    Public Event xingcaizhaohuiCompleted As System.EventHandler(Of xingcaizhaohuiCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xingcaizhaohui")>  _
    Public Function xingcaizhaohui() As String
        ' Nothing here catches exceptions from Invoke, so a fault or network failure reaches the
        ' caller unchanged. Wrap the call if a failure must not end the caller's method.
        Return CType(Me.Invoke("xingcaizhaohui", New Object(-1) {})(0),String)
    End Function
    
    Public Sub xingcaizhaohuiAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xingcaizhaohui", New Object(-1) {}, AddressOf Me.OnxingcaizhaohuiOperationCompleted, userState)
    End Sub
    
    Private Sub OnxingcaizhaohuiOperationCompleted(ByVal arg As Object)
        ' The typed holder's constructor takes the copied fields in this order: results, error,
        ' cancelled, user state.
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xingcaizhaohuiCompleted(Me, New xingcaizhaohuiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    ''' <summary>
    ''' The first of the operations whose reply is an Integer; its handlers receive
    ''' xianyoubanbenCompletedEventArgs.
    ''' </summary>
    Public Event xianyoubanbenCompleted As System.EventHandler(Of xianyoubanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyoubanben")>  _
    Public Function xianyoubanben() As Integer
        ' The declared return type is Integer, so Invoke reads the reply as an int and element 0
        ' arrives as a boxed Integer that CType only unboxes. A reply that is not a valid int
        ' makes Invoke throw. Changing this return type changes how the reply XML is read, not
        ' just how it is cast.
        Return CType(Me.Invoke("xianyoubanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyoubanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Same empty parameter array as the synchronous call. Both forms send an identical request
        ' and differ only in how the reply is handed back.
        Me.InvokeAsync("xianyoubanben", New Object(-1) {}, AddressOf Me.OnxianyoubanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reached once per xianyoubanbenAsync call. The holder it raises converts element 0 to Integer
    ''' only when Result is read, not here.
    ''' </summary>
    Private Sub OnxianyoubanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyoubanbenCompleted(Me, New xianyoubanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xianyoumaiduanbanbenCompleted As System.EventHandler(Of xianyoumaiduanbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyoumaiduanbanben")>  _
    Public Function xianyoumaiduanbanben() As Integer
        ' Waits for the reply like xianyoubanben and yields the Integer read from it. If element 0
        ' were ever Nothing, CType would give 0 rather than throw.
        Return CType(Me.Invoke("xianyoumaiduanbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyoumaiduanbanbenAsync(Optional ByVal userState As Object = Nothing)
        ' userState is Optional and defaults to Nothing. A handler then sees Nothing in
        ' e.UserState and cannot tell which call finished if several are running.
        Me.InvokeAsync("xianyoumaiduanbanben", New Object(-1) {}, AddressOf Me.OnxianyoumaiduanbanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnxianyoumaiduanbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyoumaiduanbanbenCompleted(Me, New xianyoumaiduanbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event liqunbanbenCompleted As System.EventHandler(Of liqunbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/liqunbanben")>  _
    Public Function liqunbanben() As Integer
        ' The number is returned exactly as read, with no range check here. A negative or zero
        ' reply reaches the caller unchanged.
        Return CType(Me.Invoke("liqunbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub liqunbanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("liqunbanben", New Object(-1) {}, AddressOf Me.OnliqunbanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises liqunbanbenCompleted even when the call failed, so every handler has to cope with a
    ''' holder whose Result throws.
    ''' </summary>
    Private Sub OnliqunbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent liqunbanbenCompleted(Me, New liqunbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event liqunmaiduanbanbenCompleted As System.EventHandler(Of liqunmaiduanbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/liqunmaiduanbanben")>  _
    Public Function liqunmaiduanbanben() As Integer
        ' Nothing in this class caches a reply. Two calls make two round trips and may return
        ' different numbers.
        Return CType(Me.Invoke("liqunmaiduanbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub liqunmaiduanbanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("liqunmaiduanbanben", New Object(-1) {}, AddressOf Me.OnliqunmaiduanbanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnliqunmaiduanbanbenOperationCompleted(ByVal arg As Object)
        ' Only the private callback registered by liqunmaiduanbanbenAsync reaches this handler; no
        ' other code in the class calls it.
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent liqunmaiduanbanbenCompleted(Me, New liqunmaiduanbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event banbenCompleted As System.EventHandler(Of banbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/banben")>  _
    Public Function banben() As Integer
        ' Returns the Integer read from the reply. banbenAsync delivers the same value later
        ' through banbenCompletedEventArgs.Result.
        Return CType(Me.Invoke("banben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub banbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("banben", New Object(-1) {}, AddressOf Me.OnbanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by banbenAsync, so a banbenCompleted handler that updates
    ''' controls needs no extra marshalling when the call was started from the UI thread.
    ''' </summary>
    Private Sub OnbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent banbenCompleted(Me, New banbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanbanbenCompleted As System.EventHandler(Of maiduanbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanbanben")>  _
    Public Function maiduanbanben() As Integer
        ' Same request and reply shape as banben, under the operation name "maiduanbanben". The
        ' name string is the only thing that selects the server operation.
        Return CType(Me.Invoke("maiduanbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanbanbenAsync(Optional ByVal userState As Object = Nothing)
        ' The callback must stay OnmaiduanbanbenOperationCompleted. Its holder type,
        ' maiduanbanbenCompletedEventArgs, is the one maiduanbanbenCompleted is declared with.
        Me.InvokeAsync("maiduanbanben", New Object(-1) {}, AddressOf Me.OnmaiduanbanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnmaiduanbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanbanbenCompleted(Me, New maiduanbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event tianshixingcaibanbenCompleted As System.EventHandler(Of tianshixingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/tianshixingcaibanben")>  _
    Public Function tianshixingcaibanben() As Integer
        ' Integer reply under the name "tianshixingcaibanben". The attribute's action and this
        ' string must name the same operation.
        Return CType(Me.Invoke("tianshixingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub tianshixingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Starts the call and returns; the reply reaches tianshixingcaibanbenCompleted handlers.
        Me.InvokeAsync("tianshixingcaibanben", New Object(-1) {}, AddressOf Me.OntianshixingcaibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OntianshixingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent tianshixingcaibanbenCompleted(Me, New tianshixingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event tianshimaiduanxingcaibanbenCompleted As System.EventHandler(Of tianshimaiduanxingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/tianshimaiduanxingcaibanben")>  _
    Public Function tianshimaiduanxingcaibanben() As Integer
        ' Blocks until "tianshimaiduanxingcaibanben" replies, then unboxes element 0 as an
        ' Integer.
        Return CType(Me.Invoke("tianshimaiduanxingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub tianshimaiduanxingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("tianshimaiduanxingcaibanben", New Object(-1) {}, AddressOf Me.OntianshimaiduanxingcaibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base result in tianshimaiduanxingcaibanbenCompletedEventArgs. Error and Cancelled
    ''' are passed through so the holder can refuse to return a value for a failed call.
    ''' </summary>
    Private Sub OntianshimaiduanxingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent tianshimaiduanxingcaibanbenCompleted(Me, New tianshimaiduanxingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xianyouxingcaibanbenCompleted As System.EventHandler(Of xianyouxingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyouxingcaibanben")>  _
    Public Function xianyouxingcaibanben() As Integer
        ' Integer reply for "xianyouxingcaibanben". Exceptions from Invoke reach the caller as
        ' they are.
        Return CType(Me.Invoke("xianyouxingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyouxingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' A call started here can be stopped with CancelAsync by passing the same userState
        ' object.
        Me.InvokeAsync("xianyouxingcaibanben", New Object(-1) {}, AddressOf Me.OnxianyouxingcaibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnxianyouxingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyouxingcaibanbenCompleted(Me, New xianyouxingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xianyoumaiduanxingcaibanbenCompleted As System.EventHandler(Of xianyoumaiduanxingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyoumaiduanxingcaibanben")>  _
    Public Function xianyoumaiduanxingcaibanben() As Integer
        ' Blocks until "xianyoumaiduanxingcaibanben" replies; no retry is made if it fails.
        Return CType(Me.Invoke("xianyoumaiduanxingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyoumaiduanxingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xianyoumaiduanxingcaibanben", New Object(-1) {}, AddressOf Me.OnxianyoumaiduanxingcaibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the outcome of xianyoumaiduanxingcaibanbenAsync to its event, one raise per call.
    ''' </summary>
    Private Sub OnxianyoumaiduanxingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyoumaiduanxingcaibanbenCompleted(Me, New xianyoumaiduanxingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xingcaibanbenCompleted As System.EventHandler(Of xingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xingcaibanben")>  _
    Public Function xingcaibanben() As Integer
        ' Integer reply for "xingcaibanben", read and unboxed as in the other Integer operations.
        Return CType(Me.Invoke("xingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xingcaibanben", New Object(-1) {}, AddressOf Me.OnxingcaibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises xingcaibanbenCompleted with a fresh holder; its handlers all see that one object.
    ''' </summary>
    Private Sub OnxingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xingcaibanbenCompleted(Me, New xingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanxingcaibanbenCompleted As System.EventHandler(Of maiduanxingcaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanxingcaibanben")>  _
    Public Function maiduanxingcaibanben() As Integer
        ' Blocks until "maiduanxingcaibanben" replies and returns the Integer read from it.
        Return CType(Me.Invoke("maiduanxingcaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanxingcaibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Returns immediately; maiduanxingcaibanbenCompleted reports the outcome later.
        Me.InvokeAsync("maiduanxingcaibanben", New Object(-1) {}, AddressOf Me.OnmaiduanxingcaibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnmaiduanxingcaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanxingcaibanbenCompleted(Me, New maiduanxingcaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event tianshimaiduanbolibanbenCompleted As System.EventHandler(Of tianshimaiduanbolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/tianshimaiduanbolibanben")>  _
    Public Function tianshimaiduanbolibanben() As Integer
        ' Integer reply for "tianshimaiduanbolibanben". Invoke throws for a fault, so this line
        ' returns only on success.
        Return CType(Me.Invoke("tianshimaiduanbolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub tianshimaiduanbolibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("tianshimaiduanbolibanben", New Object(-1) {}, AddressOf Me.OntianshimaiduanbolibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The holder raised here is tianshimaiduanbolibanbenCompletedEventArgs, built from the base
    ''' class's result fields.
    ''' </summary>
    Private Sub OntianshimaiduanbolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent tianshimaiduanbolibanbenCompleted(Me, New tianshimaiduanbolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event tianshibolibanbenCompleted As System.EventHandler(Of tianshibolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/tianshibolibanben")>  _
    Public Function tianshibolibanben() As Integer
        ' Integer reply for "tianshibolibanben", returned without any check of its value.
        Return CType(Me.Invoke("tianshibolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub tianshibolibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' userState travels unchanged to e.UserState in tianshibolibanbenCompleted handlers.
        Me.InvokeAsync("tianshibolibanben", New Object(-1) {}, AddressOf Me.OntianshibolibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OntianshibolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent tianshibolibanbenCompleted(Me, New tianshibolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xianyoumaiduanbolibanbenCompleted As System.EventHandler(Of xianyoumaiduanbolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyoumaiduanbolibanben")>  _
    Public Function xianyoumaiduanbolibanben() As Integer
        ' Blocks until "xianyoumaiduanbolibanben" replies, then unboxes element 0.
        Return CType(Me.Invoke("xianyoumaiduanbolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyoumaiduanbolibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xianyoumaiduanbolibanben", New Object(-1) {}, AddressOf Me.OnxianyoumaiduanbolibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' One raise of xianyoumaiduanbolibanbenCompleted per xianyoumaiduanbolibanbenAsync call.
    ''' </summary>
    Private Sub OnxianyoumaiduanbolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyoumaiduanbolibanbenCompleted(Me, New xianyoumaiduanbolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xianyoubolibanbenCompleted As System.EventHandler(Of xianyoubolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xianyoubolibanben")>  _
    Public Function xianyoubolibanben() As Integer
        ' Integer reply for "xianyoubolibanben"; a timeout or fault throws out of Invoke.
        Return CType(Me.Invoke("xianyoubolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xianyoubolibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Non-blocking form of xianyoubolibanben; the reply arrives through
        ' xianyoubolibanbenCompleted.
        Me.InvokeAsync("xianyoubolibanben", New Object(-1) {}, AddressOf Me.OnxianyoubolibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnxianyoubolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xianyoubolibanbenCompleted(Me, New xianyoubolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanbolibanbenCompleted As System.EventHandler(Of maiduanbolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanbolibanben")>  _
    Public Function maiduanbolibanben() As Integer
        ' Integer reply for "maiduanbolibanben", read as in the other Integer operations.
        Return CType(Me.Invoke("maiduanbolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanbolibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("maiduanbolibanben", New Object(-1) {}, AddressOf Me.OnmaiduanbolibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the outcome of maiduanbolibanbenAsync for maiduanbolibanbenCompleted handlers.
    ''' </summary>
    Private Sub OnmaiduanbolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanbolibanbenCompleted(Me, New maiduanbolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event bolibanbenCompleted As System.EventHandler(Of bolibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/bolibanben")>  _
    Public Function bolibanben() As Integer
        ' Integer reply for "bolibanben"; its asynchronous form is bolibanbenAsync.
        Return CType(Me.Invoke("bolibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub bolibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("bolibanben", New Object(-1) {}, AddressOf Me.OnbolibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler passes Error and Cancelled straight to bolibanbenCompletedEventArgs, which
    ''' checks them when Result is read.
    ''' </summary>
    Private Sub OnbolibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent bolibanbenCompleted(Me, New bolibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduankailiaobanbenCompleted As System.EventHandler(Of maiduankailiaobanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduankailiaobanben")>  _
    Public Function maiduankailiaobanben() As Integer
        ' Integer reply for "maiduankailiaobanben".
        Return CType(Me.Invoke("maiduankailiaobanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduankailiaobanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Returns at once; maiduankailiaobanbenCompleted reports success, failure or cancellation.
        Me.InvokeAsync("maiduankailiaobanben", New Object(-1) {}, AddressOf Me.OnmaiduankailiaobanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnmaiduankailiaobanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduankailiaobanbenCompleted(Me, New maiduankailiaobanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event kailiaobanbenCompleted As System.EventHandler(Of kailiaobanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/kailiaobanben")>  _
    Public Function kailiaobanben() As Integer
        ' Integer reply for "kailiaobanben", returned as read.
        Return CType(Me.Invoke("kailiaobanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub kailiaobanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("kailiaobanben", New Object(-1) {}, AddressOf Me.OnkailiaobanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises kailiaobanbenCompleted once per kailiaobanbenAsync call.
    ''' </summary>
    Private Sub OnkailiaobanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent kailiaobanbenCompleted(Me, New kailiaobanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanbuxiugangbanbenCompleted As System.EventHandler(Of maiduanbuxiugangbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanbuxiugangbanben")>  _
    Public Function maiduanbuxiugangbanben() As Integer
        ' Integer reply for "maiduanbuxiugangbanben".
        Return CType(Me.Invoke("maiduanbuxiugangbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanbuxiugangbanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("maiduanbuxiugangbanben", New Object(-1) {}, AddressOf Me.OnmaiduanbuxiugangbanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds maiduanbuxiugangbanbenCompletedEventArgs from the base result fields.
    ''' </summary>
    Private Sub OnmaiduanbuxiugangbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanbuxiugangbanbenCompleted(Me, New maiduanbuxiugangbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event buxiugangibanbenCompleted As System.EventHandler(Of buxiugangibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/buxiugangibanben")>  _
    Public Function buxiugangibanben() As Integer
        ' Integer reply for "buxiugangibanben". The method, its event and its holder all use this
        ' exact spelling, and the server must expose an operation of the same name.
        Return CType(Me.Invoke("buxiugangibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub buxiugangibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' The reply goes to buxiugangibanbenCompleted handlers through the callback below.
        Me.InvokeAsync("buxiugangibanben", New Object(-1) {}, AddressOf Me.OnbuxiugangibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnbuxiugangibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent buxiugangibanbenCompleted(Me, New buxiugangibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanshicaibanbenCompleted As System.EventHandler(Of maiduanshicaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanshicaibanben")>  _
    Public Function maiduanshicaibanben() As Integer
        ' Integer reply for "maiduanshicaibanben".
        Return CType(Me.Invoke("maiduanshicaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanshicaibanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("maiduanshicaibanben", New Object(-1) {}, AddressOf Me.OnmaiduanshicaibanbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises maiduanshicaibanbenCompleted with a holder that converts element 0 only when Result
    ''' is read.
    ''' </summary>
    Private Sub OnmaiduanshicaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanshicaibanbenCompleted(Me, New maiduanshicaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event shicaibanbenCompleted As System.EventHandler(Of shicaibanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/shicaibanben")>  _
    Public Function shicaibanben() As Integer
        ' Integer reply for "shicaibanben".
        Return CType(Me.Invoke("shicaibanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub shicaibanbenAsync(Optional ByVal userState As Object = Nothing)
        ' Non-blocking form; shicaibanbenCompleted reports the outcome.
        Me.InvokeAsync("shicaibanben", New Object(-1) {}, AddressOf Me.OnshicaibanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnshicaibanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent shicaibanbenCompleted(Me, New shicaibanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanbeiyongbanbenCompleted As System.EventHandler(Of maiduanbeiyongbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanbeiyongbanben")>  _
    Public Function maiduanbeiyongbanben() As Integer
        ' Integer reply for "maiduanbeiyongbanben".
        Return CType(Me.Invoke("maiduanbeiyongbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanbeiyongbanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("maiduanbeiyongbanben", New Object(-1) {}, AddressOf Me.OnmaiduanbeiyongbanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnmaiduanbeiyongbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanbeiyongbanbenCompleted(Me, New maiduanbeiyongbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event bieyongbanbenCompleted As System.EventHandler(Of bieyongbanbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/bieyongbanben")>  _
    Public Function bieyongbanben() As Integer
        ' Integer reply for "bieyongbanben", a separate operation from maiduanbeiyongbanben with
        ' its own event and holder.
        Return CType(Me.Invoke("bieyongbanben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub bieyongbanbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("bieyongbanben", New Object(-1) {}, AddressOf Me.OnbieyongbanbenOperationCompleted, userState)
    End Sub
    
    Private Sub OnbieyongbanbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent bieyongbanbenCompleted(Me, New bieyongbanbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event maiduanbeiyong1banbenCompleted As System.EventHandler(Of maiduanbeiyong1banbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/maiduanbeiyong1banben")>  _
    Public Function maiduanbeiyong1banben() As Integer
        ' Integer reply for "maiduanbeiyong1banben". The digit is part of the operation name and
        ' must stay in the string, the action and the callback name alike.
        Return CType(Me.Invoke("maiduanbeiyong1banben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub maiduanbeiyong1banbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("maiduanbeiyong1banben", New Object(-1) {}, AddressOf Me.Onmaiduanbeiyong1banbenOperationCompleted, userState)
    End Sub
    
    Private Sub Onmaiduanbeiyong1banbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent maiduanbeiyong1banbenCompleted(Me, New maiduanbeiyong1banbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event bieyong1banbenCompleted As System.EventHandler(Of bieyong1banbenCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/bieyong1banben")>  _
    Public Function bieyong1banben() As Integer
        ' Integer reply for "bieyong1banben", with the digit kept in every name that refers to it.
        Return CType(Me.Invoke("bieyong1banben", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub bieyong1banbenAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("bieyong1banben", New Object(-1) {}, AddressOf Me.Onbieyong1banbenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises bieyong1banbenCompleted once per bieyong1banbenAsync call.
    ''' </summary>
    Private Sub Onbieyong1banbenOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent bieyong1banbenCompleted(Me, New bieyong1banbenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event dengluCompleted As System.EventHandler(Of dengluCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/denglu")>  _
    Public Function denglu() As Integer
        ' Returns an Integer; this class gives no meaning to particular values, so callers decide
        ' what each number stands for.
        Return CType(Me.Invoke("denglu", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub dengluAsync(Optional ByVal userState As Object = Nothing)
        ' The dengluCompleted holder turns a Nothing element into 0. A handler cannot tell a
        ' missing value from a real 0 by Result alone.
        Me.InvokeAsync("denglu", New Object(-1) {}, AddressOf Me.OndengluOperationCompleted, userState)
    End Sub
    
    Private Sub OndengluOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent dengluCompleted(Me, New dengluCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xingcaidengluCompleted As System.EventHandler(Of xingcaidengluCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xingcaidenglu")>  _
    Public Function xingcaidenglu() As Integer
        ' Integer reply for "xingcaidenglu", a separate operation from denglu with its own event
        ' and holder.
        Return CType(Me.Invoke("xingcaidenglu", New Object(-1) {})(0),Integer)
    End Function
    
    Public Sub xingcaidengluAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xingcaidenglu", New Object(-1) {}, AddressOf Me.OnxingcaidengluOperationCompleted, userState)
    End Sub
    
    Private Sub OnxingcaidengluOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xingcaidengluCompleted(Me, New xingcaidengluCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event zhuceCompleted As System.EventHandler(Of zhuceCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/zhuce")>  _
    Public Function zhuce() As String
        ' String reply for "zhuce". A Nothing reply stays Nothing, unlike the Integer operations,
        ' where it would become 0.
        Return CType(Me.Invoke("zhuce", New Object(-1) {})(0),String)
    End Function
    
    Public Sub zhuceAsync(Optional ByVal userState As Object = Nothing)
        ' The reply reaches zhuceCompleted handlers as a String Result.
        Me.InvokeAsync("zhuce", New Object(-1) {}, AddressOf Me.OnzhuceOperationCompleted, userState)
    End Sub
    
    Private Sub OnzhuceOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent zhuceCompleted(Me, New zhuceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event xingcaizhuceCompleted As System.EventHandler(Of xingcaizhuceCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/xingcaizhuce")>  _
    Public Function xingcaizhuce() As String
        ' String reply for "xingcaizhuce", returned as read.
        Return CType(Me.Invoke("xingcaizhuce", New Object(-1) {})(0),String)
    End Function
    
    Public Sub xingcaizhuceAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("xingcaizhuce", New Object(-1) {}, AddressOf Me.OnxingcaizhuceOperationCompleted, userState)
    End Sub
    
    Private Sub OnxingcaizhuceOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent xingcaizhuceCompleted(Me, New xingcaizhuceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    Public Event BindingCompleted As System.EventHandler(Of BindingCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/Binding")>  _
    Public Function Binding() As String
        ' String reply for "Binding". The method name matches the operation string exactly,
        ' capital letter included.
        Return CType(Me.Invoke("Binding", New Object(-1) {})(0),String)
    End Function
    
    Public Sub BindingAsync(Optional ByVal userState As Object = Nothing)
        Me.InvokeAsync("Binding", New Object(-1) {}, AddressOf Me.OnBindingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises BindingCompleted with a String holder built from the base result fields.
    ''' </summary>
    Private Sub OnBindingOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        RaiseEvent BindingCompleted(Me, New BindingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    ''' <summary>
    ''' UpdateCompleted delivers a DataSet. Every handler receives the same holder and so the same
    ''' DataSet instance, so edits made by one handler are seen by the next.
    ''' </summary>
    Public Event UpdateCompleted As System.EventHandler(Of UpdateCompletedEventArgs)
    
    <SoapDocumentMethodAttribute("http://tempuri.org/Update")>  _
    Public Function Update() As System.Data.DataSet
        ' The declared DataSet return type makes Invoke build a new DataSet from the reply XML on
        ' each call. CType then only changes the static type, and a Nothing element stays Nothing.
        Return CType(Me.Invoke("Update", New Object(-1) {})(0),System.Data.DataSet)
    End Function
    
    Public Sub UpdateAsync(Optional ByVal userState As Object = Nothing)
        ' The DataSet is read from the reply before OnUpdateOperationCompleted runs, so the
        ' handler gets a finished object rather than a stream to read.
        Me.InvokeAsync("Update", New Object(-1) {}, AddressOf Me.OnUpdateOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg,InvokeCompletedEventArgs)
        ' UpdateCompletedEventArgs keeps the results array, so the DataSet lives as long as any
        ' handler holds on to the holder.
        RaiseEvent UpdateCompleted(Me, New UpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
End Class

''' <summary>
''' Holds the String result of one asynchronous call. The attributes mark the class as tool
''' generated, make the debugger step over its members, and open it in code view rather than a
''' designer. Hand edits are lost if the reference is generated again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fanhuiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's return values. Only element 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these holders. The array reference is
    ''' stored, not copied, so Result reads whatever sits in element 0 at the moment it is asked
    ''' for. Exception, cancelled and userState go to the base class, which exposes them as
    ''' Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor must run before results is stored so Error, Cancelled and
        ' UserState are set. RaiseExceptionIfNecessary depends on them.
        MyBase.New(exception, cancelled, userState)
        ' The parameter has the same name as the field, so Me. is what stores into the field.
        ' Without it the parameter would be assigned to itself and the field would stay Nothing.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every read repeats the check below. On a failed or cancelled call it throws each time,
    ''' not just on the first read. Test Error or Cancelled first to avoid the exception.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' This check must come before results is read. A cancelled call throws
            ' InvalidOperationException here. A failed call throws TargetInvocationException
            ' with the call's own error as InnerException. Either way the index below is never
            ' reached, so a failed call cannot hand back a value.
            Me.RaiseExceptionIfNecessary
            ' Once the call has succeeded, the array must hold at least one element. An empty
            ' array throws IndexOutOfRangeException and a Nothing array throws
            ' NullReferenceException. A Nothing element comes back as Nothing, not as an empty
            ' String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fanhuiCompletedEventArgs. Result throws for a cancelled or failed call and
''' otherwise returns element 0 as a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xingcaifanhuiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Assigned only in the constructor below, so after construction it refers to the array
    ''' OnxingcaifanhuiOperationCompleted passed in.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxingcaifanhuiOperationCompleted in Service creates this holder. The argument order
    ''' follows AsyncCompletedEventArgs: exception first, then the cancelled flag, then the user
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' When Error is set and Cancelled is also True, Error is checked first. The throw is
            ' then TargetInvocationException, not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off this CType uses the Visual Basic runtime conversion, so a
            ' boxed Integer would come back as its decimal text, 42 giving "42". Invoke already
            ' reads this reply as a String, so the value normally passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fanhuiCompletedEventArgs, with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class zhaohuiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, with Result as its only reader, so elements past index 0 are never exposed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference for later reads; nothing in the class writes the field again.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared ReadOnly with no setter, so a handler can read the reply but not replace it.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fanhuiCompletedEventArgs, with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xingcaizhaohuiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built only by OnxingcaizhaohuiOperationCompleted in Service and raised through
    ''' xingcaizhaohuiCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the return value. Out values would follow at index 1 and beyond, but
            ' this operation has none and nothing here reads past index 0.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Holds the Integer result of one asynchronous call. Result throws for a cancelled or failed
''' call and otherwise returns element 0 converted to Integer, with Nothing read as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyoubanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array passed in by OnxianyoubanbenOperationCompleted; element 0 is the boxed
    ''' Integer read from the reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The holder inherits AsyncCompletedEventArgs, so code written against that base type can read
    ''' Error, Cancelled and UserState without knowing which operation produced it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer is a value type, so this property never returns Nothing. Testing the result for
    ''' Nothing tells a caller nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' This runs first so a cancelled or failed call throws instead of returning a
            ' number from an incomplete array.
            Me.RaiseExceptionIfNecessary
            ' CType turns a Nothing element into 0, so a missing value reads the same as a
            ' real 0 and callers cannot tell them apart. With Option Strict Off an element of
            ' another type is converted if it can be, such as a numeric String; otherwise
            ' InvalidCastException is thrown.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs: an Integer Result, where Nothing reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyoumaiduanbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxianyoumaiduanbanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' For a Double element, CType to Integer rounds ties to the nearest even number, so
            ' 2.5 gives 2 and 3.5 gives 4, and a Boolean True gives -1. Invoke reads this reply as
            ' an Integer, so these cases arise only if element 0 holds another type.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class liqunbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnliqunbanbenOperationCompleted and passed to liqunbanbenCompleted handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Long element beyond Integer range, such as 3000000000, would throw
            ' OverflowException here instead of wrapping around.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class liqunmaiduanbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnliqunmaiduanbanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A String element is parsed by the Visual Basic runtime, so "7" gives 7 and "&H10"
            ' gives 16.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class banbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnbanbenOperationCompleted and raised through banbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' Repeated on each read, so a holder kept after the handler returns still refuses to
            ' give a value for a failed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnmaiduanbanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored as given; this holder adds no state of its own beyond the array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tianshixingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OntianshixingcaibanbenOperationCompleted and raised through
    ''' tianshixingcaibanbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tianshimaiduanxingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OntianshimaiduanxingcaibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyouxingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnxianyouxingcaibanbenOperationCompleted for xianyouxingcaibanbenCompleted
    ''' handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyoumaiduanxingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxianyoumaiduanxingcaibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnxingcaibanbenOperationCompleted and raised through xingcaibanbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanxingcaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnmaiduanxingcaibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tianshimaiduanbolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OntianshimaiduanbolibanbenOperationCompleted for tianshimaiduanbolibanbenCompleted
    ''' handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class tianshibolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OntianshibolibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyoumaiduanbolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnxianyoumaiduanbolibanbenOperationCompleted and raised through
    ''' xianyoumaiduanbolibanbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xianyoubolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxianyoubolibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanbolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnmaiduanbolibanbenOperationCompleted for maiduanbolibanbenCompleted handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class bolibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnbolibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduankailiaobanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnmaiduankailiaobanbenOperationCompleted and raised through
    ''' maiduankailiaobanbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class kailiaobanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnkailiaobanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanbuxiugangbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnmaiduanbuxiugangbanbenOperationCompleted for maiduanbuxiugangbanbenCompleted
    ''' handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result. The class name is
''' used as it stands.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class buxiugangibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnbuxiugangibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanshicaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnmaiduanshicaibanbenOperationCompleted and raised through
    ''' maiduanshicaibanbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class shicaibanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnshicaibanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanbeiyongbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnmaiduanbeiyongbanbenOperationCompleted for maiduanbeiyongbanbenCompleted
    ''' handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class bieyongbanbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnbieyongbanbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class maiduanbeiyong1banbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by Onmaiduanbeiyong1banbenOperationCompleted and raised through
    ''' maiduanbeiyong1banbenCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class bieyong1banbenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only Onbieyong1banbenOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as xianyoubanbenCompletedEventArgs. A missing value and a returned 0 both read as
''' 0, so 0 alone does not show that the call produced a value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dengluCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OndengluOperationCompleted and raised through dengluCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: a successful call whose element 0 is Nothing returns 0 here, the same
            ' as a reply of 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as dengluCompletedEventArgs, with the same rule that Nothing reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xingcaidengluCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxingcaidengluOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fanhuiCompletedEventArgs. Result is a String and may be Nothing on a
''' successful call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class zhuceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnzhuceOperationCompleted and raised through zhuceCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing, and an empty String element gives an empty String;
            ' callers that must treat both alike can test with String.IsNullOrEmpty.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as zhuceCompletedEventArgs, with a String Result that may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class xingcaizhuceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnxingcaizhuceOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fanhuiCompletedEventArgs, with a String Result that may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BindingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built by OnBindingOperationCompleted and raised through BindingCompleted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Holds the DataSet result of the Update call. Result throws for a cancelled or failed call
''' and otherwise returns element 0 as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only OnUpdateOperationCompleted constructs this holder.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array, and through it the DataSet, alive for as long as the holder is
        ' referenced.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The DataSet is the instance held in the array, so changes made through it show up in
    ''' every later read of Result.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as Nothing, not as an empty DataSet, so check it
            ' before reading Tables. An element of any other type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
