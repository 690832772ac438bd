Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_android_outp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_android_outp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Invoke looks up this method's SOAP attribute by the name given here, so the string
        ' must match the method name exactly. The array is serialized by position against the
        ' parameter list, so its order must stay contype, apikey, authkey, storid, depid,
        ' Looptime, pwhere.
        Dim results() As Object = Me.Invoke("Download_android_outp", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere})
        ' Element 0 is the single wrapped return value. A Nothing element converts to a
        ' Nothing string rather than throwing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_android_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String)
        ' Passes Nothing as userState, so handlers see UserState as Nothing.
        Me.Download_android_outpAsync(contype, apikey, authkey, storid, depid, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_android_outpAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call of this operation
        ' and reused for every later one.
        If (Me.Download_android_outpOperationCompleted Is Nothing) Then
            ' AddressOf binds OnDownload_android_outpOperationCompleted to this client instance,
            ' so a finished call reports back to the same object that started it. Keeping the
            ' delegate in a field means each later InvokeAsync of this operation passes that one
            ' delegate.
            Me.Download_android_outpOperationCompleted = AddressOf Me.OnDownload_android_outpOperationCompleted
        End If
        ' Uses the same operation name and argument order as the synchronous call. The
        ' callback is posted through the context captured at this point, so a call started on
        ' a UI thread raises its completed event on that thread. The base class rejects a
        ' userState already held by a pending call, so concurrent calls that pass a state must
        ' each pass a different one.
        Me.InvokeAsync("Download_android_outp", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere}, Me.Download_android_outpOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback given to InvokeAsync for Download_android_outp. It receives the base
    ''' class's general completion object, retypes it, and raises Download_android_outpCompleted
    ''' with event args whose Result is typed as String. A call that failed also arrives here, with
    ''' its exception held in the args instead of being thrown.
    ''' </summary>
    Private Sub OnDownload_android_outpOperationCompleted(ByVal arg As Object)
        ' Visual Basic creates a hidden field for each event, named with the event name plus
        ' Event, and this line reads it. Renaming the event means renaming this reference too.
        ' With no handler attached, the call's result and any error it raised are dropped
        ' without notice.
        If (Not (Me.Download_android_outpCompletedEvent) Is Nothing) Then
            ' arg is the completion object the base class hands to the callback given to
            ' InvokeAsync. It carries Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results can be Nothing when Error is set or Cancelled is true, so handlers
            ' should check those before reading a result.
            RaiseEvent Download_android_outpCompleted(Me, New Download_android_outpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Download_android_opitem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Download_android_opitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String) As String
        ' Same argument list and order as Download_android_outp. Only the operation name
        ' differs, so the two are easy to swap by mistake.
        Dim results() As Object = Me.Invoke("Download_android_opitem", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere})
        ' Element 0 holds the String returned by Download_android_opitem. A SOAP fault from the
        ' service has already been thrown by Invoke as a SoapException, so this line is reached
        ' only after a normal reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Download_android_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String)
        ' Forwards to the eight-argument overload with no userState. Calls started this way all
        ' report UserState as Nothing, so a handler cannot tell two of them apart by that value.
        Me.Download_android_opitemAsync(contype, apikey, authkey, storid, depid, Looptime, pwhere, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Download_android_opitemAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal Looptime As String, ByVal pwhere As String, ByVal userState As Object)
        ' The completion delegate is created only when Download_android_opitem is first called
        ' asynchronously on this client. From then on the stored one is reused.
        If (Me.Download_android_opitemOperationCompleted Is Nothing) Then
            ' Binds OnDownload_android_opitemOperationCompleted to this instance. InvokeAsync
            ' posts this delegate back when the request ends.
            Me.Download_android_opitemOperationCompleted = AddressOf Me.OnDownload_android_opitemOperationCompleted
        End If
        ' The argument order matches the synchronous Download_android_opitem.
        Me.InvokeAsync("Download_android_opitem", New Object() {contype, apikey, authkey, storid, depid, Looptime, pwhere}, Me.Download_android_opitemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Download_android_opitemAsync. It runs through the synchronization
    ''' context captured when the call began, and turns the base completion object into
    ''' Download_android_opitemCompletedEventArgs.
    ''' </summary>
    Private Sub OnDownload_android_opitemOperationCompleted(ByVal arg As Object)
        ' Tests the hidden Download_android_opitemCompletedEvent field. With no handler attached,
        ' nothing is raised and the call's outcome, including any error, is discarded.
        If (Not (Me.Download_android_opitemCompletedEvent) Is Nothing) Then
            ' The cast works because the base class hands its completion callbacks an
            ' InvokeCompletedEventArgs. Any other object passed here would make CType throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed along unread. The event args indexes element 0
            ' only when a handler asks for Result, so an error or cancel surfaces at that read and
            ' not here.
            RaiseEvent Download_android_opitemCompleted(Me, New Download_android_opitemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_data_count", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_data_count(ByVal contype As Integer, ByVal SQLcmd As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' In this operation SQLcmd comes second, before the keys, unlike Send_sqlcmd and
        ' Get_data_sqlcmd where the command comes last. The array must follow this method's
        ' own parameter order.
        Dim results() As Object = Me.Invoke("Get_data_count", New Object() {contype, SQLcmd, apikey, authkey, storid, depid})
        ' Element 0 is the String reply of Get_data_count. This method passes it through
        ' unchanged; what the text holds is decided by the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_data_countAsync(ByVal contype As Integer, ByVal SQLcmd As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards with Nothing as userState and keeps SQLcmd in second place, as in every other
        ' Get_data_count call.
        Me.Get_data_countAsync(contype, SQLcmd, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_data_countAsync(ByVal contype As Integer, ByVal SQLcmd As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Creates the Get_data_count completion delegate the first time this overload runs. Later
        ' calls find the field set and skip straight to InvokeAsync.
        If (Me.Get_data_countOperationCompleted Is Nothing) Then
            ' AddressOf ties the callback to this client, so Get_data_countCompleted is raised on
            ' the instance that issued the request.
            Me.Get_data_countOperationCompleted = AddressOf Me.OnGet_data_countOperationCompleted
        End If
        ' The argument order matches the synchronous Get_data_count, with SQLcmd second.
        Me.InvokeAsync("Get_data_count", New Object() {contype, SQLcmd, apikey, authkey, storid, depid}, Me.Get_data_countOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Get_data_countAsync. It wraps the finished call's values in
    ''' Get_data_countCompletedEventArgs and raises Get_data_countCompleted.
    ''' </summary>
    Private Sub OnGet_data_countOperationCompleted(ByVal arg As Object)
        ' Raising is skipped when no handler is attached. The check reads Get_data_countCompleted
        ' through its hidden backing field.
        If (Not (Me.Get_data_countCompletedEvent) Is Nothing) Then
            ' arg is the completion object the base class built for this request, and the cast
            ' restores its InvokeCompletedEventArgs type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this client. Error, Cancelled and UserState pass through untouched so
            ' a handler can inspect them before reading Result.
            RaiseEvent Get_data_countCompleted(Me, New Get_data_countCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Send_sqlcmd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_sqlcmd(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String) As String
        ' The command text goes last, after storid and depid, matching the parameter list.
        Dim results() As Object = Me.Invoke("Send_sqlcmd", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd})
        ' Send_sqlcmd's reply is the single String in element 0. Invoke blocks the calling thread
        ' until the reply arrives. A transport failure comes out of Invoke as an exception, so no
        ' value is returned then.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Send_sqlcmdAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String)
        ' Convenience overload that passes Nothing as userState to the seven-argument
        ' Send_sqlcmdAsync.
        Me.Send_sqlcmdAsync(contype, apikey, authkey, storid, depid, cSqlcmd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Send_sqlcmdAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String, ByVal userState As Object)
        ' The Send_sqlcmd callback field is filled on the first asynchronous call and left in
        ' place afterward.
        If (Me.Send_sqlcmdOperationCompleted Is Nothing) Then
            ' The delegate points at OnSend_sqlcmdOperationCompleted on this instance.
            Me.Send_sqlcmdOperationCompleted = AddressOf Me.OnSend_sqlcmdOperationCompleted
        End If
        ' Starts the request and returns at once. The reply, or the error that replaced it,
        ' arrives later through Send_sqlcmdCompleted. cSqlcmd stays last, as in the synchronous
        ' Send_sqlcmd.
        Me.InvokeAsync("Send_sqlcmd", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd}, Me.Send_sqlcmdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Send_sqlcmdAsync. It converts the base completion object into
    ''' Send_sqlcmdCompletedEventArgs and raises the event.
    ''' </summary>
    Private Sub OnSend_sqlcmdOperationCompleted(ByVal arg As Object)
        ' Reads the hidden Send_sqlcmdCompletedEvent field. Without a subscriber the finished call
        ' leaves no trace.
        If (Not (Me.Send_sqlcmdCompletedEvent) Is Nothing) Then
            ' Restores the concrete type of the completion object the base class passed to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the four completion values in the order their constructor
            ' expects: results, error, cancelled flag, user state.
            RaiseEvent Send_sqlcmdCompleted(Me, New Send_sqlcmdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_data_sqlcmd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_data_sqlcmd(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String) As String
        ' Same parameter order as Send_sqlcmd, with cSqlcmd last, but a different operation
        ' name.
        Dim results() As Object = Me.Invoke("Get_data_sqlcmd", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd})
        ' Get_data_sqlcmd's String reply is element 0. A fault reply from the service is thrown by
        ' Invoke before this cast is reached.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_data_sqlcmdAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String)
        ' Passes Nothing as userState to the seven-argument overload of Get_data_sqlcmdAsync.
        Me.Get_data_sqlcmdAsync(contype, apikey, authkey, storid, depid, cSqlcmd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_data_sqlcmdAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String, ByVal userState As Object)
        ' The delegate field is checked on every call, but it is created only once per client.
        If (Me.Get_data_sqlcmdOperationCompleted Is Nothing) Then
            ' Binds OnGet_data_sqlcmdOperationCompleted to this instance for use as the
            ' InvokeAsync callback.
            Me.Get_data_sqlcmdOperationCompleted = AddressOf Me.OnGet_data_sqlcmdOperationCompleted
        End If
        ' Sends the six values in the same order as the synchronous Get_data_sqlcmd, with cSqlcmd
        ' last. The method returns before the service replies.
        Me.InvokeAsync("Get_data_sqlcmd", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd}, Me.Get_data_sqlcmdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Get_data_sqlcmdAsync. It repackages the finished call into
    ''' Get_data_sqlcmdCompletedEventArgs.
    ''' </summary>
    Private Sub OnGet_data_sqlcmdOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless a handler is attached to Get_data_sqlcmdCompleted.
        If (Not (Me.Get_data_sqlcmdCompletedEvent) Is Nothing) Then
            ' arg comes from the base class and always carries Results, Error, Cancelled and
            ' UserState for this one request.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises Get_data_sqlcmdCompleted with this client as sender. The handler sees the
            ' reply only through Result.
            RaiseEvent Get_data_sqlcmdCompleted(Me, New Get_data_sqlcmdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_data_sqlcmd1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_data_sqlcmd1(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal ptable As String, ByVal pmainkey As String, ByVal pwhere As String, ByVal everycount As Integer, ByVal Looptime As String) As String
        ' Ten values in parameter order. everycount is the only value besides contype that is
        ' an Integer and is serialized as a number. Swapping ptable, pmainkey or pwhere would
        ' still compile, because all three are strings.
        Dim results() As Object = Me.Invoke("Get_data_sqlcmd1", New Object() {contype, apikey, authkey, storid, depid, ptable, pmainkey, pwhere, everycount, Looptime})
        ' Element 0 carries the String that Get_data_sqlcmd1 returns for the given table, key and
        ' filter values.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_data_sqlcmd1Async(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal ptable As String, ByVal pmainkey As String, ByVal pwhere As String, ByVal everycount As Integer, ByVal Looptime As String)
        ' Forwards all ten values plus Nothing as userState. everycount stays an Integer on its
        ' way through.
        Me.Get_data_sqlcmd1Async(contype, apikey, authkey, storid, depid, ptable, pmainkey, pwhere, everycount, Looptime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_data_sqlcmd1Async(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal ptable As String, ByVal pmainkey As String, ByVal pwhere As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal userState As Object)
        ' Builds the Get_data_sqlcmd1 completion delegate only on this operation's first
        ' asynchronous use.
        If (Me.Get_data_sqlcmd1OperationCompleted Is Nothing) Then
            ' The delegate targets OnGet_data_sqlcmd1OperationCompleted on this instance.
            Me.Get_data_sqlcmd1OperationCompleted = AddressOf Me.OnGet_data_sqlcmd1OperationCompleted
        End If
        ' Must list the same ten values in the same order as the synchronous Get_data_sqlcmd1.
        Me.InvokeAsync("Get_data_sqlcmd1", New Object() {contype, apikey, authkey, storid, depid, ptable, pmainkey, pwhere, everycount, Looptime}, Me.Get_data_sqlcmd1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for Get_data_sqlcmd1Async. It turns the base completion object into
    ''' Get_data_sqlcmd1CompletedEventArgs.
    ''' </summary>
    Private Sub OnGet_data_sqlcmd1OperationCompleted(ByVal arg As Object)
        ' Skips raising when Get_data_sqlcmd1Completed has no subscriber, tested through its
        ' hidden Event field.
        If (Not (Me.Get_data_sqlcmd1CompletedEvent) Is Nothing) Then
            ' The cast recovers the InvokeCompletedEventArgs that InvokeAsync delivered to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results array along, so the ten-argument call's single String reply
            ' is read later through Result.
            RaiseEvent Get_data_sqlcmd1Completed(Me, New Get_data_sqlcmd1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/chkqty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function chkqty(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' chkqty, chkbqty, chkpqty and chkApikey all send the same five values in the same
        ' order, so the operation name alone decides which is called.
        Dim results() As Object = Me.Invoke("chkqty", New Object() {contype, apikey, authkey, storid, depid})
        ' Element 0 is chkqty's String reply. A fault reply has already been thrown as a
        ' SoapException by Invoke.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub chkqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards the five values with Nothing as userState.
        Me.chkqtyAsync(contype, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub chkqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The chkqty completion delegate is made once, on the first call of this overload.
        If (Me.chkqtyOperationCompleted Is Nothing) Then
            ' Points the delegate at OnchkqtyOperationCompleted on this client.
            Me.chkqtyOperationCompleted = AddressOf Me.OnchkqtyOperationCompleted
        End If
        ' Same five values and order as the synchronous chkqty. The call returns immediately and
        ' completes through chkqtyCompleted.
        Me.InvokeAsync("chkqty", New Object() {contype, apikey, authkey, storid, depid}, Me.chkqtyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for chkqtyAsync. It wraps the finished request in
    ''' chkqtyCompletedEventArgs.
    ''' </summary>
    Private Sub OnchkqtyOperationCompleted(ByVal arg As Object)
        ' With no handler on chkqtyCompleted, the result of the check is dropped.
        If (Not (Me.chkqtyCompletedEvent) Is Nothing) Then
            ' Retypes the completion object the base class supplied for this request.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises chkqtyCompleted with this client as sender and the four completion values in
            ' constructor order.
            RaiseEvent chkqtyCompleted(Me, New chkqtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/chkbqty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function chkbqty(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Sends the same five values as chkqty, under the chkbqty operation name.
        Dim results() As Object = Me.Invoke("chkbqty", New Object() {contype, apikey, authkey, storid, depid})
        ' chkbqty's String reply is element 0, returned as the service sent it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub chkbqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Passes Nothing as userState to the six-argument chkbqtyAsync.
        Me.chkbqtyAsync(contype, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub chkbqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The callback field for chkbqty is filled on the first asynchronous call only.
        If (Me.chkbqtyOperationCompleted Is Nothing) Then
            ' Binds OnchkbqtyOperationCompleted to this instance.
            Me.chkbqtyOperationCompleted = AddressOf Me.OnchkbqtyOperationCompleted
        End If
        ' Sends the same five values as the synchronous chkbqty, under the chkbqty operation name.
        Me.InvokeAsync("chkbqty", New Object() {contype, apikey, authkey, storid, depid}, Me.chkbqtyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for chkbqtyAsync. It builds chkbqtyCompletedEventArgs from the base
    ''' completion object.
    ''' </summary>
    Private Sub OnchkbqtyOperationCompleted(ByVal arg As Object)
        ' Raising is skipped when chkbqtyCompleted has no subscriber.
        If (Not (Me.chkbqtyCompletedEvent) Is Nothing) Then
            ' Restores the InvokeCompletedEventArgs type of arg.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the error and cancel flag alongside the raw results. Result
            ' rethrows the error if it is read regardless.
            RaiseEvent chkbqtyCompleted(Me, New chkbqtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/chkpqty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function chkpqty(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Sends the same five values as chkqty, under the chkpqty operation name.
        Dim results() As Object = Me.Invoke("chkpqty", New Object() {contype, apikey, authkey, storid, depid})
        ' Element 0 is the String reply of chkpqty.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub chkpqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards to the six-argument chkpqtyAsync with Nothing as userState.
        Me.chkpqtyAsync(contype, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub chkpqtyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' Lazily creates the chkpqty completion delegate and keeps it for later calls.
        If (Me.chkpqtyOperationCompleted Is Nothing) Then
            ' The delegate targets OnchkpqtyOperationCompleted on this client.
            Me.chkpqtyOperationCompleted = AddressOf Me.OnchkpqtyOperationCompleted
        End If
        ' Starts the chkpqty request without waiting. The outcome comes through chkpqtyCompleted.
        Me.InvokeAsync("chkpqty", New Object() {contype, apikey, authkey, storid, depid}, Me.chkpqtyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for chkpqtyAsync. It turns the base completion object into
    ''' chkpqtyCompletedEventArgs.
    ''' </summary>
    Private Sub OnchkpqtyOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless chkpqtyCompleted has a handler.
        If (Not (Me.chkpqtyCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here, and the cast recovers that
            ' type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises chkpqtyCompleted with this client as sender.
            RaiseEvent chkpqtyCompleted(Me, New chkpqtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/chkApikey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function chkApikey(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Sends the same five values as chkqty, under the chkApikey operation name.
        Dim results() As Object = Me.Invoke("chkApikey", New Object() {contype, apikey, authkey, storid, depid})
        ' Element 0 is the String that chkApikey returns for the given keys and ids.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub chkApikeyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Passes Nothing as userState to the six-argument chkApikeyAsync.
        Me.chkApikeyAsync(contype, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub chkApikeyAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The chkApikey completion delegate is created once and reused.
        If (Me.chkApikeyOperationCompleted Is Nothing) Then
            ' Binds OnchkApikeyOperationCompleted to this client instance.
            Me.chkApikeyOperationCompleted = AddressOf Me.OnchkApikeyOperationCompleted
        End If
        ' Sends the five values under the chkApikey name and returns at once.
        Me.InvokeAsync("chkApikey", New Object() {contype, apikey, authkey, storid, depid}, Me.chkApikeyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for chkApikeyAsync. It wraps the outcome in chkApikeyCompletedEventArgs.
    ''' </summary>
    Private Sub OnchkApikeyOperationCompleted(ByVal arg As Object)
        ' The finished call is ignored when no handler is attached to chkApikeyCompleted.
        If (Not (Me.chkApikeyCompletedEvent) Is Nothing) Then
            ' Recovers the concrete completion type supplied by the base class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises chkApikeyCompleted. The handler reads the reply through Result after checking
            ' Error and Cancelled.
            RaiseEvent chkApikeyCompleted(Me, New chkApikeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/test_if_connect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function test_if_connect() As String
        ' New Object(-1) {} is a zero-length array, since an upper bound of -1 gives no
        ' elements. This operation takes no parameters.
        Dim results() As Object = Me.Invoke("test_if_connect", New Object(-1) {})
        ' Element 0 is test_if_connect's String reply. If the service cannot be reached, Invoke
        ' throws instead of returning, so callers see either a reply string or an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub test_if_connectAsync()
        ' Passes Nothing as userState, so the handler sees UserState as Nothing.
        Me.test_if_connectAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub test_if_connectAsync(ByVal userState As Object)
        ' The test_if_connect completion delegate is created on the first asynchronous call and
        ' kept.
        If (Me.test_if_connectOperationCompleted Is Nothing) Then
            ' Points the delegate at Ontest_if_connectOperationCompleted on this instance.
            Me.test_if_connectOperationCompleted = AddressOf Me.Ontest_if_connectOperationCompleted
        End If
        ' Uses the same empty argument array as the synchronous call.
        Me.InvokeAsync("test_if_connect", New Object(-1) {}, Me.test_if_connectOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for test_if_connectAsync. It converts the base completion object into
    ''' test_if_connectCompletedEventArgs.
    ''' </summary>
    Private Sub Ontest_if_connectOperationCompleted(ByVal arg As Object)
        ' Skips raising when test_if_connectCompleted has no subscriber.
        If (Not (Me.test_if_connectCompletedEvent) Is Nothing) Then
            ' Retypes arg to the InvokeCompletedEventArgs the base class delivered.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed connection shows up here as a set Error in the args, not as an exception
            ' thrown from this callback.
            RaiseEvent test_if_connectCompleted(Me, New test_if_connectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows hides the base CancelAsync and forwards to it, so callers of this client can
        ' reach it. The userState picks which pending call is targeted, so it must be the same
        ' object passed to the ...Async call.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Returns True only when the host name is localhost, in any letter case, and the port is
    ''' 1024 or higher. A Nothing or empty url returns False before parsing. Any other string
    ''' must be an absolute URI, or the Uri constructor throws UriFormatException.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Screens out Nothing and the empty string first, since New Uri would throw on either:
        ' ArgumentNullException for Nothing, UriFormatException for an empty string.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' Missing input is treated as not local, with no exception raised.
            Return false
        End If
        ' Parsing fills Port with the scheme's default when the url names none, for example 80 for
        ' http and 443 for https.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' Reached only when the port is at least 1024 and the host equals localhost, ignoring
            ' case.
            Return true
        End If
        ' Every other host, and any port below 1024, ends here.
        Return false
    End Function
    
    ''' <summary>
    ''' The hidden backing field of each event, named with an Event suffix, is what the matching
    ''' On...OperationCompleted method tests for Nothing before raising it.
    ''' </summary>
    Public Event Download_android_outpCompleted As Download_android_outpCompletedEventHandler
    
    ''' <summary>
    ''' Raised once per finished Download_android_opitemAsync call. A handler attached after the
    ''' call ends is not called for it, because the backing field is tested only at completion time.
    ''' </summary>
    Public Event Download_android_opitemCompleted As Download_android_opitemCompletedEventHandler
    
    ''' <summary>
    ''' Raised when a Get_data_countAsync request finishes. Result holds the service's String reply,
    ''' or rethrows the call's error when read.
    ''' </summary>
    Public Event Get_data_countCompleted As Get_data_countCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each Send_sqlcmdAsync request, on the context captured when that request
    ''' started.
    ''' </summary>
    Public Event Send_sqlcmdCompleted As Send_sqlcmdCompletedEventHandler
    
    ''' <summary>
    ''' Raised when Get_data_sqlcmdAsync finishes. Several pending calls are told apart only by the
    ''' userState each was given.
    ''' </summary>
    Public Event Get_data_sqlcmdCompleted As Get_data_sqlcmdCompletedEventHandler
    
    ''' <summary>
    ''' Raised when the ten-argument Get_data_sqlcmd1Async request finishes.
    ''' </summary>
    Public Event Get_data_sqlcmd1Completed As Get_data_sqlcmd1CompletedEventHandler
    
    ''' <summary>
    ''' Raised after each chkqtyAsync request, including failed ones, whose error is carried in the
    ''' args.
    ''' </summary>
    Public Event chkqtyCompleted As chkqtyCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each chkbqtyAsync request completes or fails.
    ''' </summary>
    Public Event chkbqtyCompleted As chkbqtyCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each chkpqtyAsync request completes or fails.
    ''' </summary>
    Public Event chkpqtyCompleted As chkpqtyCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each chkApikeyAsync request, with the reply string available through Result.
    ''' </summary>
    Public Event chkApikeyCompleted As chkApikeyCompletedEventHandler
    
    ''' <summary>
    ''' Raised after each test_if_connectAsync request. A handler can test Error to see whether the
    ''' service answered.
    ''' </summary>
    Public Event test_if_connectCompleted As test_if_connectCompletedEventHandler
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for the Upload_ts_ctm operation. The array holds the raw SOAP results,
    ''' where element 0 is the single String return value. It can be Nothing when the call
    ''' failed or was cancelled.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly creates it, passing the Results, Error, Cancelled
    ''' and UserState of a finished call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs, which exposes
        ' them as Error, Cancelled and UserState. RaiseExceptionIfNecessary later reads these same
        ' stored values.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference as given. Result indexes it only after the base class confirms
        ' the call neither failed nor was cancelled.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must run before the index below. It throws a TargetInvocationException wrapping
            ' Error when Error is set, or an InvalidOperationException when the call was
            ' cancelled. Those are the cases where results may be Nothing.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to a Nothing string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_tsmenuCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_tsmenu. It follows the same rules as
    ''' Upload_ts_ctmCompletedEventArgs, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly creates it, from the completion values of a finished
    ''' Upload_ts_tsmenu call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state that the inherited properties return.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as passed. Its element 0 is read only inside Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Reads element 0 on every access. Nothing is cached, so each read of Result repeats
            ' the exception check first.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_tststgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_tststg, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built only inside this assembly, from the four completion values of an Upload_ts_tststg
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancel flag and user state for Error, Cancelled and
        ' UserState.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results array reference. It is not inspected until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ts_tststg reply. A handler that skips testing Error gets the
            ' exception from the check above instead of a value.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_tsfsetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_tsfset, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of a completed Upload_ts_tsfset call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general completion values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Holds the array for the later read of element 0.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as a Nothing Result, distinct from an empty string sent
            ' by the service.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_tasteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_taste, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed the completion values of an Upload_ts_taste call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the error and cancel state that RaiseExceptionIfNecessary
        ' consults.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw results. Only Result reads from them.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the String reply of Upload_ts_taste once the check above has passed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_flavorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_flavor, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the four completion values of a finished Upload_ts_flavor call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState come from the values stored by this base call.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference without reading it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Each read of Result indexes the stored array again, after the exception check.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_outp, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from an Upload_ts_outp call's Results, Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the general completion values to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array that Result reads element 0 from.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ts_outp reply string once the call is known to have succeeded.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_opitem, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the completion values of an Upload_ts_opitem call. Only code in this assembly can call
    ''' it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' The array itself is kept, so later reads see whatever it holds.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Gives the Upload_ts_opitem reply as a String, or Nothing if element 0 is Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_salesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_sales, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for the completion of an Upload_ts_sales call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the values that RaiseExceptionIfNecessary tests.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw results until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Reached only when the call neither failed nor was cancelled, so the results array is
            ' present here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ts_posschCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Upload_ts_possch, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the Results, Error, Cancelled and UserState of a finished Upload_ts_possch call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general values up to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ts_possch reply after the check above has passed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion data for Download_ts_ctm, with element 0 as the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built from the four completion values of a Download_ts_ctm call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the error and cancel flag that the Result getter checks.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array. Element 0 is read later.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The exception check must come before indexing results, which can be Nothing
            ' after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the String reply of Download_ts_ctm, read fresh on each access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_tsmenuCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw Results of a finished Download_ts_tsmenu call. It can be Nothing after a
    ''' failure or cancel, and only Result reads it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly builds it, from the Results, Error, Cancelled and UserState of
    ''' a Download_ts_tsmenu call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps these three values and exposes them as Error, Cancelled
        ' and UserState.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference. Nothing is read from it yet.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws a TargetInvocationException whose InnerException is the call's error, or an
            ' InvalidOperationException after a cancel. A catch block must look at InnerException
            ' to see the underlying failure.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the single String reply. Reached only when the check above did not
            ' throw.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_tsmenuiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ts_tsmenui call, exposed only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of a finished Download_ts_tsmenui call. Only code in this
    ''' assembly can call it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed, for the later read of element 0.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Checks Error before Cancelled. With neither set it returns quietly, and the read
            ' below goes ahead.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ts_tsmenui reply string, re-read on every access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_tststgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ts_tststg call. It may be Nothing when the call failed or was
    ''' cancelled.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor fed from a completed Download_ts_tststg call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState later return the values stored here.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw results for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must come before the index below, which could fail on a Nothing array after an error
            ' or cancel.
            Me.RaiseExceptionIfNecessary
            ' Gives the String reply of Download_ts_tststg.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_tsfsetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ts_tsfset call for the Result property.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the four completion values of a Download_ts_tsfset call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Turns a stored error or cancel into an exception at the moment Result is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields a Nothing Result rather than an exception.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_tasteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ts_taste call, read only by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of a Download_ts_taste call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the completion state that the getter checks.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for the read of element 0.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A handler that reads Result without testing Error first gets the exception thrown
            ' here.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ts_taste reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_flavorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a finished Download_ts_flavor call. Nothing is possible after a failure.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, called with a Download_ts_flavor call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the three general completion values in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Holds on to the array until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises the stored error or cancel before any indexing happens.
            Me.RaiseExceptionIfNecessary
            ' Element 0 holds the Download_ts_flavor reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_flavoriCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results array of a Download_ts_flavori call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built from the four completion values of a Download_ts_flavori call, inside this assembly
    ''' only.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Ensures Result never returns a value for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ts_flavori reply, read on every access with no caching.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ts_outp call, exposed through Result alone.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the completion values of a finished Download_ts_outp call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the values that Error, Cancelled and UserState report.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for the later read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when the call failed or was cancelled. The error itself is wrapped as the
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' Gives the Download_ts_outp reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Download_ts_opitem call, kept for Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed from a completed Download_ts_opitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the three general values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check that guards the index below.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String. A Nothing element gives Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_toutpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results array of a Download_ts_toutp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from a Download_ts_toutp call's Results, Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Rethrows a stored failure, or reports a cancel, each time Result is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ts_toutp reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_TopitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ts_Topitem call, read only by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of a Download_ts_Topitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs stores the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference for later use.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must run first, since the array may be Nothing when Error or Cancelled is set.
            Me.RaiseExceptionIfNecessary
            ' Gives the Download_ts_Topitem reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ts_CtmpointCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ts_Ctmpoint call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, called with the completion values of a Download_ts_Ctmpoint call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Holds the array until Result reads element 0.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Checks the stored error before the cancel flag, and throws for either one.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ts_Ctmpoint reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a finished Upload_ps_ctm call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from an Upload_ps_ctm call's four completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept, not inspected.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Turns a failed or cancelled Upload_ps_ctm call into an exception on read.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the String reply, read again on each access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_salesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_ps_sales call, exposed only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Upload_ps_sales call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general completion values up to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for the later read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_sales reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_goodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_ps_goods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of an Upload_ps_goods call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs records the completion state checked by Result.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the read below against a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_goods reply. A Nothing element gives Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_posschCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_ps_possch call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the completion values of an Upload_ps_possch call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result after a cancel throws InvalidOperationException from here.
            Me.RaiseExceptionIfNecessary
            ' Gives the Upload_ps_possch reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_stnoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_ps_stno call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor fed by a finished Upload_ps_stno call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the three general values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs on every read of Result, before the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_stno reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_promoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_ps_promo call, read only by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of an Upload_ps_promo call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array until it is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a recorded error or cancel so the index below only sees a successful
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_promo reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_supCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_ps_sup call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from an Upload_ps_sup call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Wraps a recorded error in TargetInvocationException. Catch blocks should read
            ' InnerException to see the original failure.
            Me.RaiseExceptionIfNecessary
            ' Gives the Upload_ps_sup reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_ps_outp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Upload_ps_outp call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs records the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check before the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_outp reply, re-read on every access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_ps_opitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of an Upload_ps_opitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the completion state that the getter tests.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the Upload_ps_opitem call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_sgoodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_ps_sgoods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the four completion values of an Upload_ps_sgoods call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must precede the index, since the array may be Nothing after a failure.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_sgoods reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_sgitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_ps_sgitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed from a finished Upload_ps_sgitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the three general completion values in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises the stored error or cancel on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Gives the Upload_ps_sgitem reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_inpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_ps_inp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the completion values of an Upload_ps_inp call. Only this assembly calls it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Checks Error first, then Cancelled, and throws for either.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_inp reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_ipitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_ps_ipitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built from the four completion values of an Upload_ps_ipitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the values that Error, Cancelled and UserState report.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for later.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the index below against a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_ipitem reply. A Nothing element gives a Nothing Result.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_tsclasslogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_ps_tsclasslog call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Upload_ps_tsclasslog call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general completion values to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when the call did not succeed, before any index is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_ps_tsclasslog reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_ps_adpointCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_ps_adpoint call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of an Upload_ps_adpoint call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs stores the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check run on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Gives the Upload_ps_adpoint reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ps_outp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from a Download_ps_outp call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the raw array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A recorded error comes out here wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_outp reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ps_opitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor fed from a finished Download_ps_opitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must run before indexing, since the array may be Nothing after an error or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_opitem reply, read again on each access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_inpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ps_inp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of a Download_ps_inp call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the completion state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array until Result reads it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled Download_ps_inp call.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_ipitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ps_ipitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from a Download_ps_ipitem call's Results, Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs records the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check ahead of the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_ipitem reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_sgoodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ps_sgoods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Download_ps_sgoods call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws InvalidOperationException here when the call was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_sgoods reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_sgitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ps_sgitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the completion values of a Download_ps_sgitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises any stored error or cancel before the read.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_sgitem reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ps_ctm call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the four completion values of a Download_ps_ctm call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the index against a Nothing array after a failure.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_ctm reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_goodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ps_goods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed from a finished Download_ps_goods call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs records the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when the Download_ps_goods call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String, or Nothing if it is Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_supCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ps_sup call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of a Download_ps_sup call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check run on every access to Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_sup reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_posschCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ps_possch call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from a Download_ps_possch call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Wraps a stored error in TargetInvocationException. Its InnerException is the
            ' original failure.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_possch reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_stockCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ps_stock call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Download_ps_stock call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the completion state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled call before the index is reached.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_stock reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_salesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_ps_sales call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of a Download_ps_sales call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs stores the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check that guards the read below.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_sales reply string, re-read on every access.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_promoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_ps_promo call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from a Download_ps_promo call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when Error is set or Cancelled is true.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_promo reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_ps_CtmpointCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_ps_Ctmpoint call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor fed from a finished Download_ps_Ctmpoint call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must precede the index, since a failed call may leave the array Nothing.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_ps_Ctmpoint reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_android_ctm call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of an Upload_android_ctm call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises the stored error or cancel on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_android_ctm reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_goodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_android_goods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from an Upload_android_goods call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the three general values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check before the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_android_goods reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_supCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_android_sup call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Upload_android_sup call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled Upload_android_sup call.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of an Upload_android_outp call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the four completion values of an Upload_android_outp call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the three general values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the read below against a Nothing array after a failure or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_android_outp reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of an Upload_android_opitem call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the completion values of an Upload_android_opitem call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check run on every access.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_android_opitem reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upload_android_opitem1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of an Upload_android_opitem1 call, kept apart from the Upload_android_opitem
    ''' args type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Upload_android_opitem1 call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the completion state in AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when the Upload_android_opitem1 call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the Upload_android_opitem1 reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_android_ctmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array of a Download_android_ctm call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the Results, Error, Cancelled and UserState of a Download_android_ctm call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check ahead of the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_android_ctm reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_android_goodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Results of a Download_android_goods call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built in this assembly from a Download_android_goods call's completion values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the raw array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A stored error comes out wrapped as the InnerException of a
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_android_goods reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_android_supCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw Results of a Download_android_sup call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor for a completed Download_android_sup call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled call before the read.
            Me.RaiseExceptionIfNecessary
            ' Returns the Download_android_sup reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_android_outpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Download_android_outp call, as handed over by
    ''' OnDownload_android_outpOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnDownload_android_outpOperationCompleted with the four values taken from the
    ''' base completion object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array that Download_android_outpAsync's request produced.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws here if Download_android_outpAsync failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the reply that Download_android_outp would have returned synchronously.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Download_android_opitemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Download_android_opitem call, passed in by
    ''' OnDownload_android_opitemOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnDownload_android_opitemOperationCompleted with the base completion object's
    ''' Results, Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the three general completion values in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check run on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the same String the synchronous Download_android_opitem would return.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_data_countCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Get_data_count call, supplied by OnGet_data_countOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnGet_data_countOperationCompleted once a Get_data_countAsync request ends.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when Get_data_countAsync failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the String reply that the synchronous Get_data_count would give.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Send_sqlcmdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Send_sqlcmd call, filled in by OnSend_sqlcmdOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnSend_sqlcmdOperationCompleted with the completion values of a Send_sqlcmdAsync
    ''' request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A handler that reads Result without checking Error first gets the exception thrown
            ' here.
            Me.RaiseExceptionIfNecessary
            ' Returns the Send_sqlcmd reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_data_sqlcmdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Get_data_sqlcmd call, passed on by OnGet_data_sqlcmdOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnGet_data_sqlcmdOperationCompleted when a Get_data_sqlcmdAsync request
    ''' finishes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the three general completion values.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the index against a Nothing array after an error or cancel.
            Me.RaiseExceptionIfNecessary
            ' Returns the Get_data_sqlcmd reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_data_sqlcmd1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a Get_data_sqlcmd1 call, supplied by OnGet_data_sqlcmd1OperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnGet_data_sqlcmd1OperationCompleted with the completion values of the
    ''' ten-argument request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs stores the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws when Get_data_sqlcmd1Async failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the Get_data_sqlcmd1 reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class chkqtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a chkqty call, handed over by OnchkqtyOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnchkqtyOperationCompleted after a chkqtyAsync request ends.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancel flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check before the index.
            Me.RaiseExceptionIfNecessary
            ' Returns the chkqty reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class chkbqtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a chkbqty call, supplied by OnchkbqtyOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnchkbqtyOperationCompleted with the completion values of a chkbqtyAsync
    ''' request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three general values to AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises the stored error or cancel before any read.
            Me.RaiseExceptionIfNecessary
            ' Returns the chkbqty reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class chkpqtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a chkpqty call, passed in by OnchkpqtyOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnchkpqtyOperationCompleted once a chkpqtyAsync request finishes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled chkpqty request.
            Me.RaiseExceptionIfNecessary
            ' Returns the chkpqty reply as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class chkApikeyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a chkApikey call, supplied by OnchkApikeyOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from OnchkApikeyOperationCompleted with the completion values of a chkApikeyAsync
    ''' request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps what Error, Cancelled and UserState return.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Exception check run on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the chkApikey reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class test_if_connectCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results of a test_if_connect call, handed over by Ontest_if_connectOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Called from Ontest_if_connectOperationCompleted after a test_if_connectAsync request ends.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error, cancel flag and user state in the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the service could not be reached or the request was cancelled, so a
            ' returned value means the call succeeded.
            Me.RaiseExceptionIfNecessary
            ' Returns the test_if_connect reply string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_tsmenuCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_tsmenuCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_tststgCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_tststgCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_tsfsetCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_tsfsetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_tasteCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_tasteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_flavorCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_flavorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_salesCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_salesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ts_posschCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ts_posschCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_tsmenuCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_tsmenuCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_tsmenuiCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_tsmenuiCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_tststgCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_tststgCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_tsfsetCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_tsfsetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_tasteCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_tasteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_flavorCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_flavorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_flavoriCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_flavoriCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_toutpCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_toutpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_TopitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_TopitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ts_CtmpointCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ts_CtmpointCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_salesCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_salesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_goodsCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_goodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_posschCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_posschCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_stnoCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_stnoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_promoCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_promoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_supCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_supCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_sgoodsCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_sgoodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_sgitemCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_sgitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_inpCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_inpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_ipitemCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_ipitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_tsclasslogCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_tsclasslogCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_ps_adpointCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_ps_adpointCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_inpCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_inpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_ipitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_ipitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_sgoodsCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_sgoodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_sgitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_sgitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_goodsCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_goodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_supCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_supCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_posschCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_posschCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_stockCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_stockCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_salesCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_salesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_promoCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_promoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_ps_CtmpointCompletedEventHandler(ByVal sender As Object, ByVal e As Download_ps_CtmpointCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_goodsCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_goodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_supCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_supCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Upload_android_opitem1CompletedEventHandler(ByVal sender As Object, ByVal e As Upload_android_opitem1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_android_ctmCompletedEventHandler(ByVal sender As Object, ByVal e As Download_android_ctmCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_android_goodsCompletedEventHandler(ByVal sender As Object, ByVal e As Download_android_goodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_android_supCompletedEventHandler(ByVal sender As Object, ByVal e As Download_android_supCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_android_outpCompletedEventHandler(ByVal sender As Object, ByVal e As Download_android_outpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Download_android_opitemCompletedEventHandler(ByVal sender As Object, ByVal e As Download_android_opitemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Get_data_countCompletedEventHandler(ByVal sender As Object, ByVal e As Get_data_countCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Send_sqlcmdCompletedEventHandler(ByVal sender As Object, ByVal e As Send_sqlcmdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Get_data_sqlcmdCompletedEventHandler(ByVal sender As Object, ByVal e As Get_data_sqlcmdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub Get_data_sqlcmd1CompletedEventHandler(ByVal sender As Object, ByVal e As Get_data_sqlcmd1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub chkqtyCompletedEventHandler(ByVal sender As Object, ByVal e As chkqtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub chkbqtyCompletedEventHandler(ByVal sender As Object, ByVal e As chkbqtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub chkpqtyCompletedEventHandler(ByVal sender As Object, ByVal e As chkpqtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub chkApikeyCompletedEventHandler(ByVal sender As Object, ByVal e As chkApikeyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0")>  _
Public Delegate Sub test_if_connectCompletedEventHandler(ByVal sender As Object, ByVal e As test_if_connectCompletedEventArgs)
