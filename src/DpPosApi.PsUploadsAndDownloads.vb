' Calls a remote SOAP service for the rest of the program. Six upload operations each send one XML
' string along with a connection type, an API key, an auth key, a store id and a department id.
' Nine download operations send those same identifiers plus either a count, a loop-time string and
' a where string, or a single command string. Each operation has a blocking method that hands its
' arguments to the inherited Invoke and returns the first result as a String, and Async overloads
' that start the same request through InvokeAsync. The async path keeps a callback delegate field
' for each operation, created on first use, and delivers results only through the matching
' Completed event, so a handler must be attached by the time the call completes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first argument is the SOAPAction header value. Literal use with Wrapped parameters makes
    ''' the request body a single element named after the operation in the tempuri namespace, with
    ''' one child element per parameter named after the VB parameter. Renaming contype, salesxml or
    ''' any key parameter therefore changes what the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_sgoods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_sgoods(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Invoke finds this method by the name string and serializes the array by position against
        ' its parameters. The string must match the method name exactly, and the array must list
        ' all six values in signature order; for example, contype 1 goes out as the contype
        ' element and salesxml as the second child. A SOAP fault from the service surfaces here as
        ' a SoapException and a transport failure as a WebException, and neither is caught.
        Dim results() As Object = Me.Invoke("Upload_ps_sgoods", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        ' Element 0 of the returned array holds the operation's return value. CType turns an
        ' absent result into Nothing rather than failing, so callers can receive Nothing as well
        ' as a string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This convenience overload starts the call with no user state. The completion args then carry
    ''' Nothing as UserState, so a caller running several of these calls at once cannot tell them
    ''' apart by state.
    ''' </summary>
    Public Overloads Sub Upload_ps_sgoodsAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_sgoodsAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_sgoodsAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The callback delegate is built on the first async call and kept in the field, so later
        ' calls reuse the same instance instead of allocating a new one each time.
        If (Me.Upload_ps_sgoodsOperationCompleted Is Nothing) Then
            Me.Upload_ps_sgoodsOperationCompleted = AddressOf Me.OnUpload_ps_sgoodsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, it posts the completion through
        ' the delegate on the synchronization context captured when the call started, so a call
        ' started from a forms UI thread completes on that thread. userState comes back unchanged
        ' in the event args and can be passed to CancelAsync to abort this particular call.
        Me.InvokeAsync("Upload_ps_sgoods", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_sgoodsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the untyped completion object posted by InvokeAsync and converts it into this
    ''' operation's own event args. It keeps the raw results array, any error, the cancelled flag
    ''' and the caller's state.
    ''' </summary>
    Private Sub OnUpload_ps_sgoodsOperationCompleted(ByVal arg As Object)
        ' Upload_ps_sgoodsCompletedEvent is the backing field VB generates for the
        ' Upload_ps_sgoodsCompleted event. When no handler is attached, the args are never built
        ' and the result, including any error, is discarded without notice.
        If (Not (Me.Upload_ps_sgoodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is passed whole. A failed or cancelled call still raises the
            ' event, with Error or Cancelled set, so handlers have to check those before using the
            ' result.
            RaiseEvent Upload_ps_sgoodsCompleted(Me, New Upload_ps_sgoodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same wrapped literal shape as Upload_ps_sgoods, except that the XML payload
    ''' parameter is named ctmxml. The body therefore carries a ctmxml element where that operation
    ''' sends salesxml.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_sgitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_sgitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The payload sits second in the array, after contype and before the two keys, matching
        ' the parameter order Invoke checks against.
        Dim results() As Object = Me.Invoke("Upload_ps_sgitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as user state.
    ''' </summary>
    Public Overloads Sub Upload_ps_sgitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_sgitemAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_sgitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so a completion is only ever routed to the
        ' handler method of the operation that started it.
        If (Me.Upload_ps_sgitemOperationCompleted Is Nothing) Then
            Me.Upload_ps_sgitemOperationCompleted = AddressOf Me.OnUpload_ps_sgitemOperationCompleted
        End If
        ' The operation name string appears in the attribute, in Invoke and in InvokeAsync.
        ' Copying this block for a new operation means changing all three together, or requests go
        ' out under the wrong action or element name.
        Me.InvokeAsync("Upload_ps_sgitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_sgitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ps_sgitemOperationCompleted(ByVal arg As Object)
        ' The check runs when the response is processed, not when the call was started, so a
        ' handler attached after starting the call but before it finishes still receives the
        ' result.
        If (Not (Me.Upload_ps_sgitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_sgitemCompleted(Me, New Upload_ps_sgitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_inp has the same six-parameter signature and argument order as Upload_ps_sgitem.
    ''' Only the operation name, the SOAPAction and the response wrapper element differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_inp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_inp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The returned array holds the return value followed by any ByRef parameters. With none
        ' declared here, only element 0 is used.
        Dim results() As Object = Me.Invoke("Upload_ps_inp", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_inpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Passing Nothing as state keeps single outstanding calls simple. Callers that issue
        ' several inp uploads in parallel should use the overload below with a distinct state
        ' object for each.
        Me.Upload_ps_inpAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_inpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_inpOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions are handled by the same client
            ' object that started the call.
            Me.Upload_ps_inpOperationCompleted = AddressOf Me.OnUpload_ps_inpOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_inp", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_inpOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ps_inpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_inpCompletedEvent) Is Nothing) Then
            ' This delegate is registered only with InvokeAsync above, which passes an
            ' InvokeCompletedEventArgs. The cast therefore relies on the delegate never being
            ' handed to any other caller.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_inpCompleted(Me, New Upload_ps_inpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_ipitem pairs with Download_ps_ipitem further down. Both send the same store and
    ''' department identifiers, but the upload carries an XML payload where the download carries a
    ''' command string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_ipitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_ipitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' contype is an Integer and is serialized as an int element, while the payload, both keys,
        ' storid and depid all travel as strings exactly as given.
        Dim results() As Object = Me.Invoke("Upload_ps_ipitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_ipitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards with Nothing as the user state, so handlers of Upload_ps_ipitemCompleted see no
        ' state for calls started here.
        Me.Upload_ps_ipitemAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_ipitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Because the delegate is created only when the field is Nothing, the field is assigned
        ' once and then left alone for the lifetime of this client.
        If (Me.Upload_ps_ipitemOperationCompleted Is Nothing) Then
            Me.Upload_ps_ipitemOperationCompleted = AddressOf Me.OnUpload_ps_ipitemOperationCompleted
        End If
        ' The request starts here and this method returns before any network reply. Errors from
        ' the call are reported later through the Error property of the completion args, not
        ' thrown from this method.
        Me.InvokeAsync("Upload_ps_ipitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_ipitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ps_ipitemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_ipitemCompletedEvent) Is Nothing) Then
            ' The cast converts the generic completion data into the framework's
            ' InvokeCompletedEventArgs. From it, Results, Error, Cancelled and UserState are
            ' copied into the operation-specific args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_ipitemCompleted(Me, New Upload_ps_ipitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The tsclasslog upload follows the same wrapped literal contract as the other uploads: the
    ''' tempuri namespace on request and response, and the ctmxml element name for its payload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_tsclasslog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_tsclasslog(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The argument order contype, payload, apikey, authkey, storid, depid must stay aligned
        ' with the signature. Swapping storid and depid here would send each value under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("Upload_ps_tsclasslog", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_tsclasslogAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards to the seven-parameter overload with Nothing for userState.
        Me.Upload_ps_tsclasslogAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_tsclasslogAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The delegate is created lazily, so no delegate exists for this operation until its first
        ' asynchronous call.
        If (Me.Upload_ps_tsclasslogOperationCompleted Is Nothing) Then
            Me.Upload_ps_tsclasslogOperationCompleted = AddressOf Me.OnUpload_ps_tsclasslogOperationCompleted
        End If
        ' Several asynchronous tsclasslog calls can be outstanding at once; a distinct userState
        ' per call lets the handler and CancelAsync tell them apart.
        Me.InvokeAsync("Upload_ps_tsclasslog", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_tsclasslogOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ps_tsclasslogOperationCompleted(ByVal arg As Object)
        ' If the client starts this call and nobody subscribes to Upload_ps_tsclasslogCompleted,
        ' the reply is received but silently dropped.
        If (Not (Me.Upload_ps_tsclasslogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_tsclasslogCompleted(Me, New Upload_ps_tsclasslogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The adpoint upload follows the same contract as the other uploads. Its SOAPAction and
    ''' element name are both taken from the string Upload_ps_adpoint.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_adpoint", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_adpoint(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Invoke blocks the calling thread until the service replies or the request times out
        ' under the inherited Timeout setting.
        Dim results() As Object = Me.Invoke("Upload_ps_adpoint", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_adpointAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards with Nothing as user state, leaving the seven-parameter overload to do the
        ' work.
        Me.Upload_ps_adpointAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    Public Overloads Sub Upload_ps_adpointAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The first asynchronous adpoint call stores the callback. Every later call reuses it
        ' through this field.
        If (Me.Upload_ps_adpointOperationCompleted Is Nothing) Then
            Me.Upload_ps_adpointOperationCompleted = AddressOf Me.OnUpload_ps_adpointOperationCompleted
        End If
        ' The six arguments are packed in the same order as the synchronous method. The completion
        ' delegate and state are passed separately and are not sent to the service.
        Me.InvokeAsync("Upload_ps_adpoint", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_adpointOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ps_adpointOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is present at completion time. Otherwise the
        ' completion is ignored.
        If (Not (Me.Upload_ps_adpointCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_adpointCompleted(Me, New Upload_ps_adpointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Download operations send no payload. contype and the four identifiers come first, then
    ''' everycount, Looptime and pwhere, all passed through unchanged, so any paging or filtering
    ''' those values imply is decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_outp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' The array holds eight values in signature order. everycount is an Integer and goes out
        ' as an int element, while Looptime and pwhere travel as strings.
        Dim results() As Object = Me.Invoke("Download_ps_outp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' The downloaded data comes back as a single string, the same return type as the uploads.
        ' Callers parse it themselves.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards to the nine-parameter overload with Nothing for userState.
        Me.Download_ps_outpAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' This is the same lazy, create-once pattern as the upload operations, kept in a field
        ' specific to Download_ps_outp.
        If (Me.Download_ps_outpOperationCompleted Is Nothing) Then
            Me.Download_ps_outpOperationCompleted = AddressOf Me.OnDownload_ps_outpOperationCompleted
        End If
        ' The eight request values are packed exactly as in Download_ps_outp. Only the delegate
        ' and userState are added for the asynchronous path.
        Me.InvokeAsync("Download_ps_outp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_outpOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_outpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ps_outpCompletedEvent) Is Nothing) Then
            ' The generic completion data from InvokeAsync is unpacked here, before the typed
            ' Download_ps_outpCompleted event is raised.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_outpCompleted(Me, New Download_ps_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes a single command string instead of the count, loop-time and where
    ''' triple. cSQLcmd is sent as text exactly as given, with no processing on this side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_opitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' The six values are packed with the command string last, after the identifiers. There is
        ' no XML payload and no everycount.
        Dim results() As Object = Me.Invoke("Download_ps_opitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        ' Forwards to the overload that takes a userState, passing Nothing.
        Me.Download_ps_opitemAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' Download_ps_opitem has its own delegate field, independent of the other download
        ' operations.
        If (Me.Download_ps_opitemOperationCompleted Is Nothing) Then
            Me.Download_ps_opitemOperationCompleted = AddressOf Me.OnDownload_ps_opitemOperationCompleted
        End If
        ' The command string is forwarded asynchronously in the same position it has in the
        ' synchronous call.
        Me.InvokeAsync("Download_ps_opitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ps_opitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_opitemOperationCompleted(ByVal arg As Object)
        ' Completions with no subscriber to Download_ps_opitemCompleted are dropped.
        If (Not (Me.Download_ps_opitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_opitemCompleted(Me, New Download_ps_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same eight-parameter shape as Download_ps_outp, and the counterpart of the Upload_ps_inp
    ''' call above, sharing its store and department identifiers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_inp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_inp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' everycount is the sixth element, between depid and Looptime. This position must match
        ' the signature for Invoke to map it correctly.
        Dim results() As Object = Me.Invoke("Download_ps_inp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_inpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards with Nothing as user state.
        Me.Download_ps_inpAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_inpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The callback is created once for Download_ps_inp and reused for every later asynchronous
        ' call on this client.
        If (Me.Download_ps_inpOperationCompleted Is Nothing) Then
            Me.Download_ps_inpOperationCompleted = AddressOf Me.OnDownload_ps_inpOperationCompleted
        End If
        ' The returned string arrives later through Download_ps_inpCompleted, not from this
        ' method.
        Me.InvokeAsync("Download_ps_inp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_inpOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_inpOperationCompleted(ByVal arg As Object)
        ' The event args carry any exception in Error. A handler that reads the result without
        ' checking Error can miss failures.
        If (Not (Me.Download_ps_inpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_inpCompleted(Me, New Download_ps_inpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same six-parameter command-string shape as Download_ps_opitem, fetching the ipitem
    ''' counterpart of the Upload_ps_ipitem data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_ipitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_ipitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' The command string travels as the last element, after storid and depid.
        Dim results() As Object = Me.Invoke("Download_ps_ipitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_ipitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        ' Forwards to the seven-parameter overload with Nothing as userState.
        Me.Download_ps_ipitemAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_ipitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' The delegate field is checked and filled before InvokeAsync uses it, so the callback is
        ' never Nothing when the request starts.
        If (Me.Download_ps_ipitemOperationCompleted Is Nothing) Then
            Me.Download_ps_ipitemOperationCompleted = AddressOf Me.OnDownload_ps_ipitemOperationCompleted
        End If
        ' The request is queued here. Cancellation with CancelAsync needs the same userState that
        ' was passed in.
        Me.InvokeAsync("Download_ps_ipitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ps_ipitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_ipitemOperationCompleted(ByVal arg As Object)
        ' The event is raised only when Download_ps_ipitemCompleted has a handler attached.
        If (Not (Me.Download_ps_ipitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_ipitemCompleted(Me, New Download_ps_ipitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The download counterpart of Upload_ps_sgoods, using the count, loop-time and where triple
    ''' instead of a command string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_sgoods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_sgoods(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Eight values in signature order. Looptime is a string, not a date or number, so its
        ' format is whatever the caller supplies.
        Dim results() As Object = Me.Invoke("Download_ps_sgoods", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_sgoodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards with Nothing for userState.
        Me.Download_ps_sgoodsAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_sgoodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The callback for Download_ps_sgoods is created once and cached in its own field.
        If (Me.Download_ps_sgoodsOperationCompleted Is Nothing) Then
            Me.Download_ps_sgoodsOperationCompleted = AddressOf Me.OnDownload_ps_sgoodsOperationCompleted
        End If
        ' The asynchronous request carries the same eight values as the blocking call.
        Me.InvokeAsync("Download_ps_sgoods", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_sgoodsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_sgoodsOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is subscribed to Download_ps_sgoodsCompleted.
        If (Not (Me.Download_ps_sgoodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_sgoodsCompleted(Me, New Download_ps_sgoodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The download counterpart of Upload_ps_sgitem, taking a command string like
    ''' Download_ps_opitem.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_sgitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_sgitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Six values are sent, with cSQLcmd last and no count or where parameters.
        Dim results() As Object = Me.Invoke("Download_ps_sgitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_sgitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.Download_ps_sgitemAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_sgitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' The delegate field is created lazily on the first asynchronous call of this operation.
        If (Me.Download_ps_sgitemOperationCompleted Is Nothing) Then
            Me.Download_ps_sgitemOperationCompleted = AddressOf Me.OnDownload_ps_sgitemOperationCompleted
        End If
        ' The response is reported later through Download_ps_sgitemCompleted.
        Me.InvokeAsync("Download_ps_sgitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ps_sgitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_sgitemOperationCompleted(ByVal arg As Object)
        ' The check skips building the args when no handler is attached to
        ' Download_ps_sgitemCompleted.
        If (Not (Me.Download_ps_sgitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_sgitemCompleted(Me, New Download_ps_sgitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same count, loop-time and where parameters as the other list-style downloads, under
    ''' the operation name Download_ps_ctm.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_ctm(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' The element order here must follow the parameter order: contype, apikey, authkey,
        ' storid, depid, everycount, Looptime, pwhere.
        Dim results() As Object = Me.Invoke("Download_ps_ctm", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards with Nothing as user state.
        Me.Download_ps_ctmAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' Download_ps_ctm keeps its own callback field, filled on first asynchronous use.
        If (Me.Download_ps_ctmOperationCompleted Is Nothing) Then
            Me.Download_ps_ctmOperationCompleted = AddressOf Me.OnDownload_ps_ctmOperationCompleted
        End If
        ' The eight values are passed in the same order as the blocking call. The delegate
        ' receives the result when the reply arrives.
        Me.InvokeAsync("Download_ps_ctm", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_ctmOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_ctmOperationCompleted(ByVal arg As Object)
        ' A reply that arrives with no Download_ps_ctmCompleted handler attached is ignored.
        If (Not (Me.Download_ps_ctmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_ctmCompleted(Me, New Download_ps_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another list-style download with the same eight-parameter shape, under the operation name
    ''' Download_ps_goods.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_goods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_goods(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Invoke blocks until the service answers. Faults are thrown to the caller as exceptions.
        Dim results() As Object = Me.Invoke("Download_ps_goods", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Download_ps_goodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards with Nothing for userState.
        Me.Download_ps_goodsAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    Public Overloads Sub Download_ps_goodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The delegate for Download_ps_goods is created on first use and then reused.
        If (Me.Download_ps_goodsOperationCompleted Is Nothing) Then
            Me.Download_ps_goodsOperationCompleted = AddressOf Me.OnDownload_ps_goodsOperationCompleted
        End If
        ' The asynchronous request is built from the same eight values as the synchronous call.
        Me.InvokeAsync("Download_ps_goods", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_goodsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ps_goodsOperationCompleted(ByVal arg As Object)
        ' The typed event is raised only when Download_ps_goodsCompleted has subscribers.
        If (Not (Me.Download_ps_goodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ps_goodsCompleted(Me, New Download_ps_goodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same eight-parameter list-style contract as Download_ps_goods, under the operation name
    ''' Download_ps_sup.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_sup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_sup(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' The array must mirror the signature order exactly, because Invoke maps values to
        ' parameters by position.
        Dim results() As Object = Me.Invoke("Download_ps_sup", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload forwards to the overload that takes a userState, passing Nothing as the state.
    ''' </summary>
    Public Overloads Sub Download_ps_supAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ps_supAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
End Class
