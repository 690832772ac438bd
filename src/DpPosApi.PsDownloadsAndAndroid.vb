' Client-side SOAP proxy operations for a point-of-sale web service: they download store data and
' upload or download Android-side records, and each returns the server's reply as one string. Most
' operations come as a set of three. A blocking function calls SoapHttpClientProtocol.Invoke and
' returns element 0 of the result array. A short Async sub forwards Nothing as the user state, and
' a full Async sub lazily creates a completion delegate and queues the request with InvokeAsync.
' When a queued request ends, the library hands InvokeCompletedEventArgs to the matching
' On...Completed sub, which wraps them in that operation's own event-args type and raises its
' Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub Download_ps_supAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The completion delegate field starts out Nothing. The first Download_ps_supAsync call
        ' creates it and later calls reuse it, so all calls on this proxy share one callback
        ' instead of allocating a new delegate each time.
        If (Me.Download_ps_supOperationCompleted Is Nothing) Then
            ' AddressOf binds the callback to this instance, so the completion is routed back
            ' through the same proxy object that queued the request.
            Me.Download_ps_supOperationCompleted = AddressOf Me.OnDownload_ps_supOperationCompleted
        End If
        ' InvokeAsync returns at once and queues the SOAP request. The name string must match the
        ' proxy method that carries the SoapDocumentMethod attribute for this operation, because
        ' the library looks up the action, namespaces and parameter layout by that name. The eight
        ' values must appear in that method's parameter order. userState comes back unchanged in
        ' the completed event, and CancelAsync uses it to find this pending call.
        Me.InvokeAsync("Download_ps_sup", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_supOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library calls this once a request queued by Download_ps_supAsync finishes, fails or is
    ''' cancelled. The call is posted through the synchronization context captured when the request
    ''' was queued, so in a Windows Forms app the event fires on the thread that started the
    ''' request.
    ''' </summary>
    Private Sub OnDownload_ps_supOperationCompleted(ByVal arg As Object)
        ' Download_ps_supCompletedEvent is the backing field that Visual Basic generates for the
        ' Download_ps_supCompleted event. Testing it for Nothing skips building event args when no
        ' handler is attached, and in that case the reply is dropped.
        If (Not (Me.Download_ps_supCompletedEvent) Is Nothing) Then
            ' InvokeAsync supplies an InvokeCompletedEventArgs as the callback argument, so this
            ' narrowing cast matches what the library passes in.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Nothing is thrown on this path. A SOAP fault or network failure arrives in
            ' invokeArgs.Error and a cancellation sets Cancelled, so a failed call still raises
            ' the event, with the failure carried in the args.
            RaiseEvent Download_ps_supCompleted(Me, New Download_ps_supCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_possch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_possch(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Invoke blocks the calling thread until the reply arrives. It serializes the array as
        ' child elements named after the parameters, inside a Download_ps_possch wrapper in the
        ' tempuri.org namespace. A SOAP fault raises a SoapException here and a transport failure
        ' raises a WebException, rather than either becoming a return value.
        Dim results() As Object = Me.Invoke("Download_ps_possch", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' With the wrapped literal style the reply defines one return value, so results has a
        ' single element. A Nothing element stays Nothing after CType, so a caller can get Nothing
        ' instead of an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_ps_posschAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' Passing Nothing as userState leaves the completed event no way to tell this call apart
        ' from other pending Download_ps_possch calls.
        Me.Download_ps_posschAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_ps_posschAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The delegate is created on first use and kept for later calls, so the callback instance
        ' stays the same for the life of the proxy.
        If (Me.Download_ps_posschOperationCompleted Is Nothing) Then
            Me.Download_ps_posschOperationCompleted = AddressOf Me.OnDownload_ps_posschOperationCompleted
        End If
        ' For example, Download_ps_posschAsync(1, "k", "a", "S01", "D01", 50, "t", "w", tag) sends
        ' the same message as the blocking function with those values. Later it raises
        ' Download_ps_posschCompleted with tag as its UserState.
        Me.InvokeAsync("Download_ps_possch", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_posschOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion callback for Download_ps_possch requests. It receives only the
    ''' library's generic args and converts them to this operation's own event-args type.
    ''' </summary>
    Private Sub OnDownload_ps_posschOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the finished request raises no event and its result is kept nowhere.
        If (Not (Me.Download_ps_posschCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on as the whole object array, with the returned string in element
            ' 0. Error, Cancelled and the caller's UserState go with it.
            RaiseEvent Download_ps_posschCompleted(Me, New Download_ps_posschCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_stock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_stock(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' For example, Download_ps_stock(2, "a", "b", "s1", "d1", 100, "t", "w") builds {2, "a",
        ' "b", "s1", "d1", 100, "t", "w"}. The 2 and the 100 are boxed as Integer and serialize as
        ' the contype and everycount elements. Swapping two string entries would send each under
        ' the other's element name.
        Dim results() As Object = Me.Invoke("Download_ps_stock", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' Reading index 0 without a length check relies on Invoke returning exactly one element
        ' for a wrapped reply with a single return value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_ps_stockAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' This overload lets a caller that needs no correlation start the request without a state
        ' object. It adds nothing else.
        Me.Download_ps_stockAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_ps_stockAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The same lazy, one-time delegate setup used by the other Async overloads. It runs only
        ' while the field is still Nothing.
        If (Me.Download_ps_stockOperationCompleted Is Nothing) Then
            Me.Download_ps_stockOperationCompleted = AddressOf Me.OnDownload_ps_stockOperationCompleted
        End If
        ' This uses the same operation name and argument order as Download_ps_stock, so the
        ' blocking and queued paths produce identical SOAP messages.
        Me.InvokeAsync("Download_ps_stock", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_stockOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Download_ps_stock requests queued on this proxy instance.
    ''' </summary>
    Private Sub OnDownload_ps_stockOperationCompleted(ByVal arg As Object)
        ' Handlers that are attached after the request was queued still receive it, because the
        ' event field is checked only at completion time.
        If (Not (Me.Download_ps_stockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the reply array together with any exception, the cancellation
            ' flag and the user state.
            RaiseEvent Download_ps_stockCompleted(Me, New Download_ps_stockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_sales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_sales(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' apikey and authkey travel as ordinary body elements of the SOAP envelope, next to the
        ' other parameters, not as HTTP headers.
        Dim results() As Object = Me.Invoke("Download_ps_sales", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' The only element of the reply array is converted to String and returned to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_ps_salesAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' This forwards to the full overload with a Nothing state. That overload sets up the
        ' completion delegate and queues the request.
        Me.Download_ps_salesAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_ps_salesAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The field is assigned only when it is Nothing, so this check runs on every call, but the
        ' assignment happens once.
        If (Me.Download_ps_salesOperationCompleted Is Nothing) Then
            Me.Download_ps_salesOperationCompleted = AddressOf Me.OnDownload_ps_salesOperationCompleted
        End If
        ' The array repeats the order used by Download_ps_sales: contype, apikey, authkey, storid,
        ' depid, everycount, Looptime, pwhere. Reordering either list alone would misalign values
        ' and element names.
        Me.InvokeAsync("Download_ps_sales", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_salesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library invokes this after a Download_ps_sales request queued through
    ''' Download_ps_salesAsync completes.
    ''' </summary>
    Private Sub OnDownload_ps_salesOperationCompleted(ByVal arg As Object)
        ' If no handler is subscribed, nothing happens and the reply is discarded.
        If (Not (Me.Download_ps_salesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Download_ps_salesCompleted event receives this proxy as sender, so one handler
            ' can serve several proxy instances.
            RaiseEvent Download_ps_salesCompleted(Me, New Download_ps_salesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_promo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_promo(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' The values are serialized inside a Download_ps_promo wrapper element, and the action URI
        ' from the attribute is sent as the SOAPAction header.
        Dim results() As Object = Me.Invoke("Download_ps_promo", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' Element 0 of the results is the returned string. A Nothing element stays Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_ps_promoAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        ' The call carries no user state, so it cannot be matched to its completion except by the
        ' order of events.
        Me.Download_ps_promoAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_ps_promoAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The completion delegate for Download_ps_promo is built only once per proxy.
        If (Me.Download_ps_promoOperationCompleted Is Nothing) Then
            Me.Download_ps_promoOperationCompleted = AddressOf Me.OnDownload_ps_promoOperationCompleted
        End If
        ' This returns at once. The reply arrives later through
        ' OnDownload_ps_promoOperationCompleted, not as a return value.
        Me.InvokeAsync("Download_ps_promo", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ps_promoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This turns the library's completion callback for Download_ps_promo into the typed
    ''' Download_ps_promoCompleted event.
    ''' </summary>
    Private Sub OnDownload_ps_promoOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_ps_promoCompletedEvent) Is Nothing) Then
            ' The cast matches the argument type that InvokeAsync passes to completion callbacks.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Error holds any fault raised by the request instead of it being thrown
            ' here.
            RaiseEvent Download_ps_promoCompleted(Me, New Download_ps_promoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ps_Ctmpoint", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ps_Ctmpoint(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Unlike the Download_ps operations, this one sends six values. cSQLcmd replaces
        ' everycount, Looptime and pwhere, so the array ends with cSQLcmd and the request carries
        ' an element of that name.
        Dim results() As Object = Me.Invoke("Download_ps_Ctmpoint", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        ' The single reply element is returned as a String, just as in the other download
        ' operations.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_ps_CtmpointAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        ' This forwards the six values with a Nothing state to the full overload.
        Me.Download_ps_CtmpointAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_ps_CtmpointAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' The delegate is created once per proxy and reused by later Download_ps_CtmpointAsync
        ' calls.
        If (Me.Download_ps_CtmpointOperationCompleted Is Nothing) Then
            Me.Download_ps_CtmpointOperationCompleted = AddressOf Me.OnDownload_ps_CtmpointOperationCompleted
        End If
        ' The six-value array must stay in the same order as the blocking Download_ps_Ctmpoint
        ' function's parameters, with cSQLcmd last.
        Me.InvokeAsync("Download_ps_Ctmpoint", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ps_CtmpointOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Download_ps_Ctmpoint requests.
    ''' </summary>
    Private Sub OnDownload_ps_CtmpointOperationCompleted(ByVal arg As Object)
        ' The event args are built only when a handler is attached to
        ' Download_ps_CtmpointCompleted.
        If (Not (Me.Download_ps_CtmpointCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied straight from the library's args
            ' into the typed event args.
            RaiseEvent Download_ps_CtmpointCompleted(Me, New Download_ps_CtmpointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_ctm(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String) As String
        ' The upload operations put xmlstr second, right after contype and ahead of apikey. The
        ' string is sent as the text of an xmlstr element, so any markup inside it is escaped by
        ' the serializer rather than embedded as child elements.
        Dim results() As Object = Me.Invoke("Upload_android_ctm", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update})
        ' The server's reply to the upload comes back as a single string in element 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_ctmAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String)
        ' This forwards the seven values with a Nothing state to the full overload.
        Me.Upload_android_ctmAsync(contype, xmlstr, apikey, authkey, storid, depid, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_ctmAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String, ByVal userState As Object)
        ' The delegate is created on the first Upload_android_ctmAsync call and kept for later
        ' ones.
        If (Me.Upload_android_ctmOperationCompleted Is Nothing) Then
            Me.Upload_android_ctmOperationCompleted = AddressOf Me.OnUpload_android_ctmOperationCompleted
        End If
        ' These are the same seven values, in the same order, as the blocking Upload_android_ctm,
        ' with id_update last.
        Me.InvokeAsync("Upload_android_ctm", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update}, Me.Upload_android_ctmOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_ctm requests queued by this proxy.
    ''' </summary>
    Private Sub OnUpload_android_ctmOperationCompleted(ByVal arg As Object)
        ' With no subscriber to Upload_android_ctmCompleted, the reply to the upload is not kept.
        If (Not (Me.Upload_android_ctmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed upload reports its exception in Error here instead of throwing.
            RaiseEvent Upload_android_ctmCompleted(Me, New Upload_android_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_goods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_goods(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String) As String
        ' This has the same parameter layout as Upload_android_ctm, but the attribute gives it its
        ' own action and wrapper element, so the server receives a separate operation.
        Dim results() As Object = Me.Invoke("Upload_android_goods", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update})
        ' Element 0 is converted to String and returned.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_goodsAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String)
        ' This starts the goods upload without a state object.
        Me.Upload_android_goodsAsync(contype, xmlstr, apikey, authkey, storid, depid, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_goodsAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String, ByVal userState As Object)
        ' The delegate is built on the first call only.
        If (Me.Upload_android_goodsOperationCompleted Is Nothing) Then
            Me.Upload_android_goodsOperationCompleted = AddressOf Me.OnUpload_android_goodsOperationCompleted
        End If
        ' The order is contype, xmlstr, apikey, authkey, storid, depid, id_update, matching the
        ' blocking Upload_android_goods.
        Me.InvokeAsync("Upload_android_goods", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update}, Me.Upload_android_goodsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_goods requests.
    ''' </summary>
    Private Sub OnUpload_android_goodsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_android_goodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args pass along the reply array, any error, the cancellation flag and the
            ' user state.
            RaiseEvent Upload_android_goodsCompleted(Me, New Upload_android_goodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_sup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_sup(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String) As String
        ' This sends the same seven values as the other uploads, under the Upload_android_sup
        ' action and wrapper element.
        Dim results() As Object = Me.Invoke("Upload_android_sup", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update})
        ' The single string result from the reply is returned.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_supAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String)
        ' This forwards to the full overload with a Nothing state.
        Me.Upload_android_supAsync(contype, xmlstr, apikey, authkey, storid, depid, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_supAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String, ByVal userState As Object)
        ' The delegate is created lazily, once per proxy.
        If (Me.Upload_android_supOperationCompleted Is Nothing) Then
            Me.Upload_android_supOperationCompleted = AddressOf Me.OnUpload_android_supOperationCompleted
        End If
        ' The array order must match Upload_android_sup's parameters, or values would be sent
        ' under the wrong element names.
        Me.InvokeAsync("Upload_android_sup", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update}, Me.Upload_android_supOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_sup requests.
    ''' </summary>
    Private Sub OnUpload_android_supOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_android_supCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Upload_android_supCompleted with this proxy as sender.
            RaiseEvent Upload_android_supCompleted(Me, New Upload_android_supCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_outp(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String) As String
        ' This is the Upload_android_outp variant of the seven-value upload, with xmlstr second
        ' and id_update last.
        Dim results() As Object = Me.Invoke("Upload_android_outp", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update})
        ' Element 0 is converted to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_outpAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String)
        ' This forwards to the full overload without a user state.
        Me.Upload_android_outpAsync(contype, xmlstr, apikey, authkey, storid, depid, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_outpAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal id_update As String, ByVal userState As Object)
        ' The delegate is created only when the field is still Nothing.
        If (Me.Upload_android_outpOperationCompleted Is Nothing) Then
            Me.Upload_android_outpOperationCompleted = AddressOf Me.OnUpload_android_outpOperationCompleted
        End If
        ' This queues the request and returns immediately; the reply arrives through
        ' OnUpload_android_outpOperationCompleted.
        Me.InvokeAsync("Upload_android_outp", New Object() {contype, xmlstr, apikey, authkey, storid, depid, id_update}, Me.Upload_android_outpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_outp requests.
    ''' </summary>
    Private Sub OnUpload_android_outpOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_android_outpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation are reported through the typed args rather than thrown.
            RaiseEvent Upload_android_outpCompleted(Me, New Upload_android_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_opitem(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String) As String
        ' if_lotnomk sits between depid and id_update, giving eight values. It is typed as String,
        ' not Boolean, so whatever text the caller supplies is sent as is.
        Dim results() As Object = Me.Invoke("Upload_android_opitem", New Object() {contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update})
        ' The reply's single element is returned as a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_opitemAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String)
        ' This forwards all eight values, including if_lotnomk, with a Nothing state.
        Me.Upload_android_opitemAsync(contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_opitemAsync(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String, ByVal userState As Object)
        ' The delegate is built once and reused by later Upload_android_opitemAsync calls.
        If (Me.Upload_android_opitemOperationCompleted Is Nothing) Then
            Me.Upload_android_opitemOperationCompleted = AddressOf Me.OnUpload_android_opitemOperationCompleted
        End If
        ' The eight values keep the blocking function's order, with if_lotnomk seventh and
        ' id_update eighth.
        Me.InvokeAsync("Upload_android_opitem", New Object() {contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update}, Me.Upload_android_opitemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_opitem requests.
    ''' </summary>
    Private Sub OnUpload_android_opitemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_android_opitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Upload_android_opitemCompleted with the wrapped reply.
            RaiseEvent Upload_android_opitemCompleted(Me, New Upload_android_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_android_opitem1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_android_opitem1(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String) As String
        ' The parameter list is identical to Upload_android_opitem, but the action and wrapper
        ' name Upload_android_opitem1 differ, so the server dispatches it as a different
        ' operation.
        Dim results() As Object = Me.Invoke("Upload_android_opitem1", New Object() {contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update})
        ' Element 0 is returned as a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_android_opitem1Async(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String)
        ' This forwards the eight values with a Nothing state.
        Me.Upload_android_opitem1Async(contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_android_opitem1Async(ByVal contype As Integer, ByVal xmlstr As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal if_lotnomk As String, ByVal id_update As String, ByVal userState As Object)
        ' This operation has its own delegate field and event, so handlers on
        ' Upload_android_opitemCompleted never see Upload_android_opitem1 results.
        If (Me.Upload_android_opitem1OperationCompleted Is Nothing) Then
            Me.Upload_android_opitem1OperationCompleted = AddressOf Me.OnUpload_android_opitem1OperationCompleted
        End If
        ' The order must match the blocking Upload_android_opitem1, with if_lotnomk before
        ' id_update.
        Me.InvokeAsync("Upload_android_opitem1", New Object() {contype, xmlstr, apikey, authkey, storid, depid, if_lotnomk, id_update}, Me.Upload_android_opitem1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Upload_android_opitem1 requests.
    ''' </summary>
    Private Sub OnUpload_android_opitem1OperationCompleted(ByVal arg As Object)
        If (Not (Me.Upload_android_opitem1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Upload_android_opitem1Completed with results, error, cancellation flag
            ' and user state.
            RaiseEvent Upload_android_opitem1Completed(Me, New Upload_android_opitem1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_android_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_android_ctm(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String) As String
        ' The Android downloads send seven values: they keep Looptime and pwhere but have no
        ' everycount, so the array goes straight from depid to Looptime.
        Dim results() As Object = Me.Invoke("Download_android_ctm", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere})
        ' The single reply element is returned as a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_android_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String)
        ' This forwards the seven values with a Nothing state.
        Me.Download_android_ctmAsync(contype, apikey, authkey, storid, depid, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_android_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The delegate is created on first use only.
        If (Me.Download_android_ctmOperationCompleted Is Nothing) Then
            Me.Download_android_ctmOperationCompleted = AddressOf Me.OnDownload_android_ctmOperationCompleted
        End If
        ' The order must match the blocking Download_android_ctm, which omits everycount.
        Me.InvokeAsync("Download_android_ctm", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere}, Me.Download_android_ctmOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Download_android_ctm requests.
    ''' </summary>
    Private Sub OnDownload_android_ctmOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_android_ctmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Download_android_ctmCompleted with the wrapped reply.
            RaiseEvent Download_android_ctmCompleted(Me, New Download_android_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_android_goods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_android_goods(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String) As String
        ' This has the same seven-value layout as Download_android_ctm, under the
        ' Download_android_goods action and wrapper element.
        Dim results() As Object = Me.Invoke("Download_android_goods", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere})
        ' Element 0 is converted to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_android_goodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String)
        ' This forwards the seven values with a Nothing state.
        Me.Download_android_goodsAsync(contype, apikey, authkey, storid, depid, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_android_goodsAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The delegate is built only while the field is Nothing.
        If (Me.Download_android_goodsOperationCompleted Is Nothing) Then
            Me.Download_android_goodsOperationCompleted = AddressOf Me.OnDownload_android_goodsOperationCompleted
        End If
        ' The order must match Download_android_goods, with no everycount between depid and
        ' Looptime.
        Me.InvokeAsync("Download_android_goods", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere}, Me.Download_android_goodsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Download_android_goods requests.
    ''' </summary>
    Private Sub OnDownload_android_goodsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_android_goodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Download_android_goodsCompleted with the results, error, cancellation
            ' flag and user state.
            RaiseEvent Download_android_goodsCompleted(Me, New Download_android_goodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_android_sup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_android_sup(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String) As String
        ' This has the same seven-value layout as the other Android downloads, under the
        ' Download_android_sup action. It is distinct from Download_ps_sup, which sends eight
        ' values including everycount.
        Dim results() As Object = Me.Invoke("Download_android_sup", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere})
        ' The single reply element is returned as a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_android_supAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String)
        ' This forwards the seven values with a Nothing state.
        Me.Download_android_supAsync(contype, apikey, authkey, storid, depid, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_android_supAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The delegate is created on the first Download_android_supAsync call.
        If (Me.Download_android_supOperationCompleted Is Nothing) Then
            Me.Download_android_supOperationCompleted = AddressOf Me.OnDownload_android_supOperationCompleted
        End If
        ' The order must match Download_android_sup's parameters.
        Me.InvokeAsync("Download_android_sup", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere}, Me.Download_android_supOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handles completion for Download_android_sup requests.
    ''' </summary>
    Private Sub OnDownload_android_supOperationCompleted(ByVal arg As Object)
        If (Not (Me.Download_android_supCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This raises Download_android_supCompleted, with any failure carried in Error rather
            ' than thrown.
            RaiseEvent Download_android_supCompleted(Me, New Download_android_supCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
