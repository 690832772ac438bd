' Exposes upload and download operations as SOAP calls through a client proxy that derives from
' SoapHttpClientProtocol. Each call sends a contype integer, an API key, an auth key and store and
' department identifiers, and returns the server's reply as a single string. Most operations come
' as four pieces: a blocking function, a short async overload that forwards a Nothing userState, a
' long async overload that caches a callback delegate in a per-operation field and calls
' InvokeAsync, and a private handler that raises the operation's Completed event. Across calls,
' the only state kept here is those cached delegate fields; the endpoint and the transport
' settings belong to the base protocol.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Blocking call: it waits until the SOAP reply arrives. The attribute sets the SOAP action,
    ''' the namespaces and a wrapped literal body, so the parameter names below become the element
    ''' names of the request. Unlike the XML uploads in this class, this call carries a command
    ''' string, cSqlcmd, as its last argument instead of a payload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_tsfset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_tsfset(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String) As String
        ' Invoke looks up the operation by this .NET method name, so the string must match the
        ' function's own name exactly. The array must follow the declared parameter order, because
        ' values are paired with parameters by position. A SOAP fault is thrown here as a
        ' SoapException, and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("Upload_ts_tsfset", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd})
        ' Invoke returns the operation's result in results(0) and any output parameters after it;
        ' this operation has none, so only the first entry is read and converted to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Use this overload when completions don't need to be told apart. It passes Nothing as
    ''' userState, so a handler can't match this call to its completion.
    ''' </summary>
    Public Overloads Sub Upload_ts_tsfsetAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String)
        Me.Upload_ts_tsfsetAsync(contype, apikey, authkey, storid, depid, cSqlcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns at once. The outcome arrives later through
    ''' Upload_ts_tsfsetCompleted; passing a distinct userState for each call lets the handler match
    ''' each completion to the call that started it.
    ''' </summary>
    Public Overloads Sub Upload_ts_tsfsetAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String, ByVal userState As Object)
        ' The delegate is built on first use and stored in the field, so later async calls reuse
        ' the same instance instead of allocating a new one each time.
        If (Me.Upload_ts_tsfsetOperationCompleted Is Nothing) Then
            Me.Upload_ts_tsfsetOperationCompleted = AddressOf Me.OnUpload_ts_tsfsetOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking function. When the call
        ' ends, the base protocol invokes the cached delegate with an InvokeCompletedEventArgs.
        Me.InvokeAsync("Upload_ts_tsfset", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd}, Me.Upload_ts_tsfsetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called through the cached delegate when the async call ends; it turns the base class's
    ''' generic completion data into this operation's typed event args.
    ''' </summary>
    Private Sub OnUpload_ts_tsfsetOperationCompleted(ByVal arg As Object)
        ' Upload_ts_tsfsetCompletedEvent is the hidden backing field VB creates for the event. It
        ' is Nothing while no handler is attached, and the method then returns without casting or
        ' allocating anything.
        If (Not (Me.Upload_ts_tsfsetCompletedEvent) Is Nothing) Then
            ' The base protocol hands over its completion data as Object; the cast gives access to
            ' Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are passed on unchanged. On failure Error is set, so a handler
            ' should check Error and Cancelled before it reads the result.
            RaiseEvent Upload_ts_tsfsetCompleted(Me, New Upload_ts_tsfsetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload of an XML payload, ctmxml, for one store and department. Here the payload is
    ''' the second argument, ahead of the keys, whereas Upload_ts_tsfset puts its command string
    ''' last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_taste", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_taste(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The array follows the parameter list: contype, ctmxml, apikey, authkey, storid, depid.
        ' Swapping two string entries would still compile but would send each value under the
        ' wrong element name.
        Dim results() As Object = Me.Invoke("Upload_ts_taste", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        ' The reply string is the first and only entry of results.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ts_tasteAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_tasteAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of Upload_ts_taste; its result is delivered through
    ''' Upload_ts_tasteCompleted.
    ''' </summary>
    Public Overloads Sub Upload_ts_tasteAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Caches the callback delegate on first use, as the other async overloads in this class do
        ' with their own fields.
        If (Me.Upload_ts_tasteOperationCompleted Is Nothing) Then
            Me.Upload_ts_tasteOperationCompleted = AddressOf Me.OnUpload_ts_tasteOperationCompleted
        End If
        ' The operation name and argument order must match those in Upload_ts_taste, or the
        ' request goes to the wrong operation or carries misplaced values.
        Me.InvokeAsync("Upload_ts_taste", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_tasteOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_tasteOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing has subscribed to Upload_ts_tasteCompleted.
        If (Not (Me.Upload_ts_tasteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the generic completion data in this operation's own event args type, so a
            ' handler receives the result of this operation and not another's.
            RaiseEvent Upload_ts_tasteCompleted(Me, New Upload_ts_tasteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload of an XML payload through Upload_ts_flavor; its parameters are in the same
    ''' order as Upload_ts_taste, with the payload second.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_flavor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_flavor(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Operation name and argument positions must agree with this function's signature, because
        ' the base protocol pairs them by name and position.
        Dim results() As Object = Me.Invoke("Upload_ts_flavor", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        ' Returns the server's reply from the first result slot.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form; its userState is Nothing.
    ''' </summary>
    Public Overloads Sub Upload_ts_flavorAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_flavorAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form; its outcome is delivered through Upload_ts_flavorCompleted.
    ''' </summary>
    Public Overloads Sub Upload_ts_flavorAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Builds the delegate once and keeps it in this operation's own field; each operation has
        ' a separate field, so their callbacks don't mix.
        If (Me.Upload_ts_flavorOperationCompleted Is Nothing) Then
            Me.Upload_ts_flavorOperationCompleted = AddressOf Me.OnUpload_ts_flavorOperationCompleted
        End If
        ' Returns at once; later the cached delegate runs OnUpload_ts_flavorOperationCompleted.
        Me.InvokeAsync("Upload_ts_flavor", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_flavorOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_flavorOperationCompleted(ByVal arg As Object)
        ' Returns without action if no handler is attached.
        If (Not (Me.Upload_ts_flavorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args; a failed
            ' call still raises the event, with Error set.
            RaiseEvent Upload_ts_flavorCompleted(Me, New Upload_ts_flavorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload of an XML payload through Upload_ts_outp, with the same parameter layout as
    ''' the other ctmxml uploads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_outp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Keep the array in the declared parameter order; the payload is the second element.
        Dim results() As Object = Me.Invoke("Upload_ts_outp", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ts_outpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_outpAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; a handler on Upload_ts_outpCompleted receives the outcome.
    ''' </summary>
    Public Overloads Sub Upload_ts_outpAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Lazy, one-time creation of the callback delegate for this operation.
        If (Me.Upload_ts_outpOperationCompleted Is Nothing) Then
            Me.Upload_ts_outpOperationCompleted = AddressOf Me.OnUpload_ts_outpOperationCompleted
        End If
        ' Same name and argument order as the blocking Upload_ts_outp.
        Me.InvokeAsync("Upload_ts_outp", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_outpOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_outpOperationCompleted(ByVal arg As Object)
        ' Avoids the cast and the allocation when the event has no subscribers.
        If (Not (Me.Upload_ts_outpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the base class's completion values passed through unchanged.
            RaiseEvent Upload_ts_outpCompleted(Me, New Upload_ts_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload of an XML payload through Upload_ts_opitem; the payload is second, followed
    ''' by the keys and identifiers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_opitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The operation name string must stay equal to the method name so that Invoke can find the
        ' attribute on this function.
        Dim results() As Object = Me.Invoke("Upload_ts_opitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        ' Reads the reply from results(0).
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ts_opitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_opitemAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through Upload_ts_opitemCompleted.
    ''' </summary>
    Public Overloads Sub Upload_ts_opitemAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Caches the delegate the first time an async call is made.
        If (Me.Upload_ts_opitemOperationCompleted Is Nothing) Then
            Me.Upload_ts_opitemOperationCompleted = AddressOf Me.OnUpload_ts_opitemOperationCompleted
        End If
        ' Argument order matches the blocking function.
        Me.InvokeAsync("Upload_ts_opitem", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_opitemOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_opitemOperationCompleted(ByVal arg As Object)
        ' Skips work when no handler is subscribed.
        If (Not (Me.Upload_ts_opitemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the generic completion data.
            RaiseEvent Upload_ts_opitemCompleted(Me, New Upload_ts_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload whose payload parameter is named salesxml; apart from that name it matches
    ''' the ctmxml uploads, with the payload second.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_sales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_sales(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Array order: contype, salesxml, apikey, authkey, storid, depid, matching the declared
        ' parameters.
        Dim results() As Object = Me.Invoke("Upload_ts_sales", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        ' Returns the reply string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ts_salesAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_salesAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; its outcome arrives through Upload_ts_salesCompleted.
    ''' </summary>
    Public Overloads Sub Upload_ts_salesAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' One delegate per operation, created on demand.
        If (Me.Upload_ts_salesOperationCompleted Is Nothing) Then
            Me.Upload_ts_salesOperationCompleted = AddressOf Me.OnUpload_ts_salesOperationCompleted
        End If
        ' Same operation name and argument order as Upload_ts_sales.
        Me.InvokeAsync("Upload_ts_sales", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ts_salesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_salesOperationCompleted(ByVal arg As Object)
        ' Returns at once if no handler is attached.
        If (Not (Me.Upload_ts_salesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error and Cancelled through, so failures reach the handler rather than being
            ' thrown.
            RaiseEvent Upload_ts_salesCompleted(Me, New Upload_ts_salesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking upload that takes the same salesxml-style parameters as Upload_ts_sales but targets
    ''' the Upload_ts_possch operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_possch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_possch(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' The operation name differs from Upload_ts_sales, so the two calls reach separate server
        ' operations despite identical argument lists.
        Dim results() As Object = Me.Invoke("Upload_ts_possch", New Object() {contype, salesxml, apikey, authkey, storid, depid})
        ' Returns the first result entry as a String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Upload_ts_posschAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        Me.Upload_ts_posschAsync(contype, salesxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through Upload_ts_posschCompleted.
    ''' </summary>
    Public Overloads Sub Upload_ts_posschAsync(ByVal contype As Integer, ByVal salesxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Caches the callback delegate on first use.
        If (Me.Upload_ts_posschOperationCompleted Is Nothing) Then
            Me.Upload_ts_posschOperationCompleted = AddressOf Me.OnUpload_ts_posschOperationCompleted
        End If
        ' Argument order mirrors the blocking function.
        Me.InvokeAsync("Upload_ts_possch", New Object() {contype, salesxml, apikey, authkey, storid, depid}, Me.Upload_ts_posschOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_posschOperationCompleted(ByVal arg As Object)
        ' Skips work when the event has no subscribers.
        If (Not (Me.Upload_ts_posschCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with typed args.
            RaiseEvent Upload_ts_posschCompleted(Me, New Upload_ts_posschCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download that takes eight arguments: the common five, then the Integer everycount
    ''' and the strings Looptime and pwhere. The server's reply comes back as one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_ctm(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' everycount is boxed into the Object array; the array order must still match the
        ' parameter list exactly.
        Dim results() As Object = Me.Invoke("Download_ts_ctm", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        ' Returns the downloaded content as a string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form for Download_ts_ctm; its userState is Nothing.
    ''' </summary>
    Public Overloads Sub Download_ts_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_ctmAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; a handler on Download_ts_ctmCompleted receives the reply string or the error.
    ''' </summary>
    Public Overloads Sub Download_ts_ctmAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' Delegate created once and reused for later calls.
        If (Me.Download_ts_ctmOperationCompleted Is Nothing) Then
            Me.Download_ts_ctmOperationCompleted = AddressOf Me.OnDownload_ts_ctmOperationCompleted
        End If
        ' Same eight arguments in the same order as the blocking call.
        Me.InvokeAsync("Download_ts_ctm", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_ctmOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_ctmOperationCompleted(ByVal arg As Object)
        ' Nothing happens when no handler is attached.
        If (Not (Me.Download_ts_ctmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the download's typed args.
            RaiseEvent Download_ts_ctmCompleted(Me, New Download_ts_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download with the same eight-argument layout as Download_ts_ctm, sent as the
    ''' Download_ts_tsmenu operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_tsmenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_tsmenu(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Operation name and argument order must match this function's signature.
        Dim results() As Object = Me.Invoke("Download_ts_tsmenu", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Download_ts_tsmenuAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_tsmenuAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through Download_ts_tsmenuCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_tsmenuAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' Lazy creation of this operation's delegate.
        If (Me.Download_ts_tsmenuOperationCompleted Is Nothing) Then
            Me.Download_ts_tsmenuOperationCompleted = AddressOf Me.OnDownload_ts_tsmenuOperationCompleted
        End If
        ' Returns at once; the completion comes through the cached delegate.
        Me.InvokeAsync("Download_ts_tsmenu", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_tsmenuOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_tsmenuOperationCompleted(ByVal arg As Object)
        ' Skips work without subscribers.
        If (Not (Me.Download_ts_tsmenuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed completion event.
            RaiseEvent Download_ts_tsmenuCompleted(Me, New Download_ts_tsmenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download that takes a command string, cSQLcmd, after the keys and identifiers
    ''' instead of the everycount, Looptime and pwhere trio.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_tsmenui", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_tsmenui(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Six arguments in declared order, with the command string last.
        Dim results() As Object = Me.Invoke("Download_ts_tsmenui", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form; its userState is Nothing.
    ''' </summary>
    Public Overloads Sub Download_ts_tsmenuiAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_tsmenuiAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; its outcome arrives through Download_ts_tsmenuiCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_tsmenuiAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' Caches the delegate on first use.
        If (Me.Download_ts_tsmenuiOperationCompleted Is Nothing) Then
            Me.Download_ts_tsmenuiOperationCompleted = AddressOf Me.OnDownload_ts_tsmenuiOperationCompleted
        End If
        ' Matches the blocking call's name and argument order.
        Me.InvokeAsync("Download_ts_tsmenui", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_tsmenuiOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_tsmenuiOperationCompleted(ByVal arg As Object)
        ' Returns when no handler is attached.
        If (Not (Me.Download_ts_tsmenuiCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four completion values in typed args.
            RaiseEvent Download_ts_tsmenuiCompleted(Me, New Download_ts_tsmenuiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download with the cSQLcmd layout, sent as the Download_ts_tststg operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_tststg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_tststg(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Array order must follow the parameters, with cSQLcmd last.
        Dim results() As Object = Me.Invoke("Download_ts_tststg", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Download_ts_tststgAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_tststgAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through Download_ts_tststgCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_tststgAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' Delegate is built once per proxy instance.
        If (Me.Download_ts_tststgOperationCompleted Is Nothing) Then
            Me.Download_ts_tststgOperationCompleted = AddressOf Me.OnDownload_ts_tststgOperationCompleted
        End If
        ' Same name and arguments as the blocking function.
        Me.InvokeAsync("Download_ts_tststg", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_tststgOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_tststgOperationCompleted(ByVal arg As Object)
        ' No work without subscribers.
        If (Not (Me.Download_ts_tststgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event.
            RaiseEvent Download_ts_tststgCompleted(Me, New Download_ts_tststgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download through Download_ts_tsfset; it takes the same arguments as
    ''' Upload_ts_tsfset but calls a different operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_tsfset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_tsfset(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' The name string selects the download operation; confusing it with Upload_ts_tsfset would
        ' call the other operation with the same arguments.
        Dim results() As Object = Me.Invoke("Download_ts_tsfset", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form; its userState is Nothing.
    ''' </summary>
    Public Overloads Sub Download_ts_tsfsetAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_tsfsetAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; its outcome arrives through Download_ts_tsfsetCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_tsfsetAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal userState As Object)
        ' Caches the callback on first use.
        If (Me.Download_ts_tsfsetOperationCompleted Is Nothing) Then
            Me.Download_ts_tsfsetOperationCompleted = AddressOf Me.OnDownload_ts_tsfsetOperationCompleted
        End If
        ' Argument order matches the blocking call.
        Me.InvokeAsync("Download_ts_tsfset", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd}, Me.Download_ts_tsfsetOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_tsfsetOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is attached.
        If (Not (Me.Download_ts_tsfsetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data in typed args.
            RaiseEvent Download_ts_tsfsetCompleted(Me, New Download_ts_tsfsetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download with the everycount, Looptime and pwhere layout, sent as
    ''' Download_ts_taste.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_taste", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_taste(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Eight arguments in declared order, with the Integer everycount sixth.
        Dim results() As Object = Me.Invoke("Download_ts_taste", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Download_ts_tasteAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_tasteAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form reporting through Download_ts_tasteCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_tasteAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' Lazy delegate creation.
        If (Me.Download_ts_tasteOperationCompleted Is Nothing) Then
            Me.Download_ts_tasteOperationCompleted = AddressOf Me.OnDownload_ts_tasteOperationCompleted
        End If
        ' Same name and arguments as the blocking function.
        Me.InvokeAsync("Download_ts_taste", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_tasteOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_tasteOperationCompleted(ByVal arg As Object)
        ' Returns when no handler is subscribed.
        If (Not (Me.Download_ts_tasteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed completion event.
            RaiseEvent Download_ts_tasteCompleted(Me, New Download_ts_tasteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download with the everycount, Looptime and pwhere layout, sent as
    ''' Download_ts_flavor.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_flavor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_flavor(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Keep everycount sixth and pwhere last to match the parameter list.
        Dim results() As Object = Me.Invoke("Download_ts_flavor", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short async form; its userState is Nothing.
    ''' </summary>
    Public Overloads Sub Download_ts_flavorAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String)
        Me.Download_ts_flavorAsync(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; its outcome arrives through Download_ts_flavorCompleted.
    ''' </summary>
    Public Overloads Sub Download_ts_flavorAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' Caches the delegate for reuse.
        If (Me.Download_ts_flavorOperationCompleted Is Nothing) Then
            Me.Download_ts_flavorOperationCompleted = AddressOf Me.OnDownload_ts_flavorOperationCompleted
        End If
        ' Matches the blocking call's name and argument order.
        Me.InvokeAsync("Download_ts_flavor", New Object() {contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere}, Me.Download_ts_flavorOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownload_ts_flavorOperationCompleted(ByVal arg As Object)
        ' No work without subscribers.
        If (Not (Me.Download_ts_flavorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion values to handlers in typed args.
            RaiseEvent Download_ts_flavorCompleted(Me, New Download_ts_flavorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking download with the cSQLcmd layout, sent as Download_ts_flavori.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_ts_flavori", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_ts_flavori(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String) As String
        ' Six arguments in declared order, with the command string last.
        Dim results() As Object = Me.Invoke("Download_ts_flavori", New Object() {contype, apikey, authkey, storid, depid, cSQLcmd})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes a userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub Download_ts_flavoriAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String)
        Me.Download_ts_flavoriAsync(contype, apikey, authkey, storid, depid, cSQLcmd, Nothing)
    End Sub
    
End Class
