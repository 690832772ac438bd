' Calls point-of-sale data operations on a SOAP web service through the inherited
' SoapHttpClientProtocol: Download_ts_* operations fetch data for a store and department, and
' Upload_ps_* operations send an XML string for them. Each operation pairs a blocking function,
' which calls Invoke and returns the first response value as a String, with async overloads that
' call InvokeAsync and report back through a private callback that raises a typed Completed event.
' Async callers must attach the Completed handler before the reply arrives, because the callback
' raises nothing without one. Every argument array must follow its method's parameter order, since
' values map to SOAP parameters by position.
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
    ''' Starts Download_ts_flavori without blocking and returns at once. The reply arrives later
    ''' through the Download_ts_flavoriCompleted event. userState comes back unchanged in the event
    ''' arguments, so a caller running several calls at once can tell them apart or pass it to
    ''' CancelAsync.
    ''' </summary>
    Public Overloads Sub Download_ts_flavoriAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in the field, so repeat calls
        ' reuse one delegate instead of allocating one per request. It must be assigned before
        ' InvokeAsync, which receives it as the callback.
        If (Me.Download_ts_flavoriOperationCompleted Is Nothing) Then
            Me.Download_ts_flavoriOperationCompleted = AddressOf Me.OnDownload_ts_flavoriOperationCompleted
        End If
        ' InvokeAsync serializes these six values, in this order, as the wrapped request for the
        ' operation named by the string. It then posts the callback through the synchronization
        ' context captured at this call, so in a UI app the event fires on the calling thread.
        Me.InvokeAsync("Download_ts_flavori", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_flavoriOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per async call when the call ends, whether it succeeded, failed or was cancelled.
    ''' The framework passes InvokeCompletedEventArgs typed as Object because the callback is a
    ''' SendOrPostCallback.
    ''' </summary>
    Private Sub OnDownload_ts_flavoriOperationCompleted(ByVal arg As Object)
        ' Download_ts_flavoriCompletedEvent is the hidden backing field VB keeps for the event. It
        ' stays Nothing until a handler is attached, so with no subscriber the result, including
        ' any error, is dropped without notice.
        If (Not (Me.Download_ts_flavoriCompletedEvent) Is Nothing) Then
            ' The narrowing cast matches the argument type that InvokeAsync hands to its
            ' completion callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the response values, with index 0 being the returned string. On a SOAP
            ' fault or transport failure, Error carries the exception instead of it being thrown,
            ' and Cancelled is set after CancelAsync. Handlers should check both before reading
            ' the result.
            RaiseEvent Download_ts_flavoriCompleted(Me, New Download_ts_flavoriCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the call as document/literal with wrapped parameters. The request body is one element
    ''' named after the operation, in the request namespace, with one child element per parameter.
    ''' Because those child elements take the parameter names, renaming a parameter below changes
    ''' what the server receives. The first string becomes the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_outp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Invoke blocks the calling thread until the HTTP reply arrives. The operation name string
        ' must match this method's own name, because Invoke uses it to find the method's SOAP
        ' metadata. A SoapException for a fault or a WebException for a network failure propagates
        ' to the caller, since nothing here catches it.
        Dim results() As Object = Me.Invoke("Download_ts_outp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' Element 0 is the operation's single return value. If the response element is absent, the
        ' cast yields Nothing rather than an empty string, so callers should test for Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Overload for callers that run one call at a time. It forwards every argument with a Nothing
    ''' userState, so the completed event arguments carry no caller token for telling overlapping
    ''' calls apart.
    ''' </summary>
    Public Overloads Sub Download_ts_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_outpAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-delegate-then-InvokeAsync sequence as the other async starters. Each
    ''' operation has its own delegate field; if two operations shared one field, a reply would
    ''' raise the wrong Completed event.
    ''' </summary>
    Public Overloads Sub Download_ts_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        If (Me.Download_ts_outpOperationCompleted Is Nothing) Then
            Me.Download_ts_outpOperationCompleted = AddressOf Me.OnDownload_ts_outpOperationCompleted
        End If
        ' The eight values must stay in the order of Download_ts_outp's parameters, with
        ' everycount passed as an Integer. Under Option Strict Off, a wrongly typed value placed
        ' here would not be flagged at compile time, because the array is typed Object.
        Me.InvokeAsync("Download_ts_outp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_outpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion data into Download_ts_outpCompletedEventArgs, skipping
    ''' the work when no handler is attached.
    ''' </summary>
    Private Sub OnDownload_ts_outpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ts_outpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured by InvokeAsync. Code in the handler
            ' therefore runs on that thread, not on the network thread.
            RaiseEvent Download_ts_outpCompleted(Me, New Download_ts_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares the wrapped literal binding used by every operation here, so the request element is
    ''' named Download_ts_opitem and sits in the request namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_opitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' cSQLcmd is passed through as an opaque string. The client neither checks nor changes it;
        ' any validation happens on the server.
        Dim results() As Object = Me.Invoke("Download_ts_opitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        ' Returns the server's string as is. Any parsing of its content is left to the caller.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with no userState. Starting a second call before the first
    ''' completes relies on the base class accepting two pending calls with the same Nothing token.
    ''' </summary>
    Public Overloads Sub Download_ts_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_opitemAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds OnDownload_ts_opitemOperationCompleted once, then starts the call. The delegate
    ''' is created before the first request is sent, so no reply can arrive without a callback.
    ''' </summary>
    Public Overloads Sub Download_ts_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        If (Me.Download_ts_opitemOperationCompleted Is Nothing) Then
            Me.Download_ts_opitemOperationCompleted = AddressOf Me.OnDownload_ts_opitemOperationCompleted
        End If
        ' The six values follow Download_ts_opitem's parameter order exactly. Adding or reordering
        ' a parameter means updating the sync signature, both async overloads and both arrays
        ' together.
        Me.InvokeAsync("Download_ts_opitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_opitemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Download_ts_opitemCompleted only when a handler is attached, wrapping results, error,
    ''' cancel flag and user state.
    ''' </summary>
    Private Sub OnDownload_ts_opitemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ts_opitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event arguments carry the whole Results array rather than a single value. If
            ' the call failed, Error is set and the result should not be read.
            RaiseEvent Download_ts_opitemCompleted(Me, New Download_ts_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding pattern; the request element and SOAPAction both use the Download_ts_toutp
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_toutp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_toutp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Uses the same eight-value layout as Download_ts_outp: credentials and ids, then the
        ' Integer everycount, then the Looptime and pwhere strings.
        Dim results() As Object = Me.Invoke("Download_ts_toutp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' The first response value is cast to String; Results never holds more than the one return
        ' value for this operation.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Single-call overload that passes a Nothing userState to the full overload.
    ''' </summary>
    Public Overloads Sub Download_ts_toutpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_toutpAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the shared completion delegate on first use, then queues the request. Later calls
    ''' reuse the cached delegate.
    ''' </summary>
    Public Overloads Sub Download_ts_toutpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        If (Me.Download_ts_toutpOperationCompleted Is Nothing) Then
            Me.Download_ts_toutpOperationCompleted = AddressOf Me.OnDownload_ts_toutpOperationCompleted
        End If
        ' Argument order must mirror Download_ts_toutp's parameters, because the serializer pairs
        ' values with parameters by position, not by name.
        Me.InvokeAsync("Download_ts_toutp", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_toutpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for Download_ts_toutp. A result or error with no event subscriber is discarded.
    ''' </summary>
    Private Sub OnDownload_ts_toutpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ts_toutpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the caller's userState through untouched, so a handler can match this
            ' completion to the call that started it.
            RaiseEvent Download_ts_toutpCompleted(Me, New Download_ts_toutpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name has a capital T in Topitem. The SOAPAction, the method name and the
    ''' Invoke string all use that casing and must keep matching.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_Topitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_Topitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Invoke looks up the method by the exact name string, so this string must keep the same
        ' casing as the method name.
        Dim results() As Object = Me.Invoke("Download_ts_Topitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        ' Returns the server's string reply, or Nothing if the response carried no value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Download_ts_TopitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_TopitemAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate in its field, then starts the call.
    ''' </summary>
    Public Overloads Sub Download_ts_TopitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        If (Me.Download_ts_TopitemOperationCompleted Is Nothing) Then
            Me.Download_ts_TopitemOperationCompleted = AddressOf Me.OnDownload_ts_TopitemOperationCompleted
        End If
        ' The request is sent on a background worker. This method returns before any network I/O
        ' finishes, so the caller must not expect a result here.
        Me.InvokeAsync("Download_ts_Topitem", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_TopitemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles the end of a Download_ts_Topitem call and raises the typed event only when a handler
    ''' is attached.
    ''' </summary>
    Private Sub OnDownload_ts_TopitemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ts_TopitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied straight from the framework's
            ' arguments into the operation-specific event arguments.
            RaiseEvent Download_ts_TopitemCompleted(Me, New Download_ts_TopitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Bound as a wrapped literal document call named Download_ts_Ctmpoint, using the same
    ''' namespaces as the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_Ctmpoint", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_Ctmpoint(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Takes the same six inputs as the other cSQLcmd downloads, in the same order, with the
        ' command string last.
        Dim results() As Object = Me.Invoke("Download_ts_Ctmpoint", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with no userState. Use the full overload when overlapping calls need to be told
    ''' apart in the event.
    ''' </summary>
    Public Overloads Sub Download_ts_CtmpointAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_CtmpointAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' The null check makes the delegate assignment happen only on the first async call for this
    ''' operation.
    ''' </summary>
    Public Overloads Sub Download_ts_CtmpointAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        If (Me.Download_ts_CtmpointOperationCompleted Is Nothing) Then
            Me.Download_ts_CtmpointOperationCompleted = AddressOf Me.OnDownload_ts_CtmpointOperationCompleted
        End If
        ' Queues the request; the response or any error comes back only through
        ' Download_ts_CtmpointCompleted.
        Me.InvokeAsync("Download_ts_Ctmpoint", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_CtmpointOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Download_ts_Ctmpoint; it does nothing when no handler is attached.
    ''' </summary>
    Private Sub OnDownload_ts_CtmpointOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ts_CtmpointCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Download_ts_CtmpointCompleted(Me, New Download_ts_CtmpointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Begins the upload operations. Their parameter list places the XML payload second, right
    ''' after contype, unlike the downloads, which start with credentials.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_ctm(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The array mirrors the upload order: contype, ctmxml, apikey, authkey, storid, depid.
        ' Swapping ctmxml with a key string would still compile, because every value is a String,
        ' but the server would receive the wrong element contents.
        Dim results() As Object = Me.Invoke("Upload_ps_ctm", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        ' Returns the server's string reply to the upload, or Nothing if the response carried no
        ' value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ps_ctmAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_ctmAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the upload callback, then starts the call. The XML string is serialized as one
    ''' text element, so its markup is escaped rather than embedded as child nodes.
    ''' </summary>
    Public Overloads Sub Upload_ps_ctmAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_ctmOperationCompleted Is Nothing) Then
            Me.Upload_ps_ctmOperationCompleted = AddressOf Me.OnUpload_ps_ctmOperationCompleted
        End If
        ' The six upload values are sent in signature order; the call returns immediately.
        Me.InvokeAsync("Upload_ps_ctm", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_ctmOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Upload_ps_ctmCompleted only when the event has a handler.
    ''' </summary>
    Private Sub OnUpload_ps_ctmOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_ctmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_ctmCompleted(Me, New Upload_ps_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The payload parameter is named salesxml. With wrapped literal binding, that name becomes the
    ''' request element name, so it must not be renamed without a matching server change.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_sales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_sales(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Same upload layout as Upload_ps_ctm, with salesxml in the second slot.
        Dim results() As Object = Me.Invoke("Upload_ps_sales", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ps_salesAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_salesAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate, then queues the sales upload.
    ''' </summary>
    Public Overloads Sub Upload_ps_salesAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_salesOperationCompleted Is Nothing) Then
            Me.Upload_ps_salesOperationCompleted = AddressOf Me.OnUpload_ps_salesOperationCompleted
        End If
        ' InvokeAsync reuses the SOAP metadata of Upload_ps_sales, located by this name string.
        Me.InvokeAsync("Upload_ps_sales", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_salesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Upload_ps_sales; it wraps the framework's arguments into the typed
    ''' event.
    ''' </summary>
    Private Sub OnUpload_ps_salesOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_salesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_salesCompleted(Me, New Upload_ps_salesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_goods also names its payload salesxml, and that element name is what goes on the
    ''' wire for this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_goods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_goods(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Uses the same six-value upload order as the other Upload_ps_* calls.
        Dim results() As Object = Me.Invoke("Upload_ps_goods", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_goodsAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_goodsAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same async start sequence, with a dedicated delegate field for Upload_ps_goods.
    ''' </summary>
    Public Overloads Sub Upload_ps_goodsAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_goodsOperationCompleted Is Nothing) Then
            Me.Upload_ps_goodsOperationCompleted = AddressOf Me.OnUpload_ps_goodsOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_goods", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_goodsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Drops the completion when no handler is attached.
    ''' </summary>
    Private Sub OnUpload_ps_goodsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_goodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_goodsCompleted(Me, New Upload_ps_goodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_possch uses the same payload parameter name and the same position as the other
    ''' salesxml uploads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_possch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_possch(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The operation name string must equal the method name for Invoke to locate its binding.
        Dim results() As Object = Me.Invoke("Upload_ps_possch", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_posschAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_posschAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback once, then starts the possch upload.
    ''' </summary>
    Public Overloads Sub Upload_ps_posschAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_posschOperationCompleted Is Nothing) Then
            Me.Upload_ps_posschOperationCompleted = AddressOf Me.OnUpload_ps_posschOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_possch", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_posschOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Upload_ps_posschCompleted with the full result array and error state.
    ''' </summary>
    Private Sub OnUpload_ps_posschOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_posschCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_posschCompleted(Me, New Upload_ps_posschCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uploads via Upload_ps_stno with the common six-parameter upload signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_stno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_stno(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The XML payload stays second in the array to match the signature.
        Dim results() As Object = Me.Invoke("Upload_ps_stno", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_stnoAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_stnoAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate creation, then an async invoke for Upload_ps_stno.
    ''' </summary>
    Public Overloads Sub Upload_ps_stnoAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_stnoOperationCompleted Is Nothing) Then
            Me.Upload_ps_stnoOperationCompleted = AddressOf Me.OnUpload_ps_stnoOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_stno", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_stnoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Upload_ps_stno.
    ''' </summary>
    Private Sub OnUpload_ps_stnoOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_stnoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_stnoCompleted(Me, New Upload_ps_stnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_promo follows the same binding and parameter layout as the other uploads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_promo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_promo(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The blocking call propagates server faults as exceptions, while the async path reports
        ' them in the event's Error.
        Dim results() As Object = Me.Invoke("Upload_ps_promo", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_promoAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_promoAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the delegate and starts the promo upload.
    ''' </summary>
    Public Overloads Sub Upload_ps_promoAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_promoOperationCompleted Is Nothing) Then
            Me.Upload_ps_promoOperationCompleted = AddressOf Me.OnUpload_ps_promoOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_promo", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_promoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Upload_ps_promoCompleted only when it has a subscriber.
    ''' </summary>
    Private Sub OnUpload_ps_promoOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_promoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_promoCompleted(Me, New Upload_ps_promoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_sup uses the same upload signature as the others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_sup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_sup(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Values are sent in signature order, with salesxml second.
        Dim results() As Object = Me.Invoke("Upload_ps_sup", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_supAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_supAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same async start sequence, with a dedicated delegate field for Upload_ps_sup.
    ''' </summary>
    Public Overloads Sub Upload_ps_supAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_supOperationCompleted Is Nothing) Then
            Me.Upload_ps_supOperationCompleted = AddressOf Me.OnUpload_ps_supOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_sup", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ps_supOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Upload_ps_sup.
    ''' </summary>
    Private Sub OnUpload_ps_supOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_supCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_supCompleted(Me, New Upload_ps_supCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_outp names its payload ctmxml, like Upload_ps_ctm, so the request element name
    ''' differs from the salesxml uploads even though the shape is the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_outp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Keeps ctmxml second, followed by the credentials and the store and department ids.
        Dim results() As Object = Me.Invoke("Upload_ps_outp", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_outpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_outpAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the outp completion callback once, then queues the call.
    ''' </summary>
    Public Overloads Sub Upload_ps_outpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_outpOperationCompleted Is Nothing) Then
            Me.Upload_ps_outpOperationCompleted = AddressOf Me.OnUpload_ps_outpOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_outp", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_outpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Upload_ps_outpCompleted, carrying any error instead of throwing it.
    ''' </summary>
    Private Sub OnUpload_ps_outpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_outpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_outpCompleted(Me, New Upload_ps_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Upload_ps_opitem also uses ctmxml as the payload name, in the second position.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ps_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ps_opitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Sends the six upload values in signature order, then returns the first response value.
        Dim results() As Object = Me.Invoke("Upload_ps_opitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Upload_ps_opitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ps_opitemAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate creation and async invoke for Upload_ps_opitem.
    ''' </summary>
    Public Overloads Sub Upload_ps_opitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ps_opitemOperationCompleted Is Nothing) Then
            Me.Upload_ps_opitemOperationCompleted = AddressOf Me.OnUpload_ps_opitemOperationCompleted
        End If
        Me.InvokeAsync("Upload_ps_opitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ps_opitemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The last completion callback follows the same rule as the rest: with no handler attached,
    ''' nothing is raised and the outcome is lost.
    ''' </summary>
    Private Sub OnUpload_ps_opitemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_ps_opitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upload_ps_opitemCompleted(Me, New Upload_ps_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
