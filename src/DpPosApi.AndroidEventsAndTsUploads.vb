' Calls three SOAP operations (Upload_ts_ctm, Upload_ts_tsmenu, Upload_ts_tststg) and declares
' completion events for several Android upload and download calls. Each operation has a blocking
' form and an event-based async form. The blocking form passes its arguments to Invoke in a fixed
' order and casts the first result to String. The async overloads pass the same array to
' InvokeAsync with a callback delegate that is created once and reused. That callback wraps the
' completion data in operation-specific event args and raises the matching Completed event only
' when a handler is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event Upload_android_goodsCompleted As Upload_android_goodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_android_supCompleted As Upload_android_supCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_android_outpCompleted As Upload_android_outpCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_android_opitemCompleted As Upload_android_opitemCompletedEventHandler
    
    '''<remarks/>
    Public Event Upload_android_opitem1Completed As Upload_android_opitem1CompletedEventHandler
    
    '''<remarks/>
    Public Event Download_android_ctmCompleted As Download_android_ctmCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_android_goodsCompleted As Download_android_goodsCompletedEventHandler
    
    '''<remarks/>
    Public Event Download_android_supCompleted As Download_android_supCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_ctm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_ctm(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Invoke serializes this array, in order, as the child elements of the wrapped request, so
        ' the order must match the service's parameter list. A SOAP fault surfaces here as a
        ' thrown SoapException rather than as a return value.
        Dim results() As Object = Me.Invoke("Upload_ts_ctm", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        ' With wrapped literal style the response holds one return element, which arrives as the
        ' first entry of results.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_ctmAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Handlers of calls started through this overload receive Nothing as UserState, so
        ' concurrent calls cannot be told apart in the Completed handler.
        Me.Upload_ts_ctmAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_ctmAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        ' The callback delegate is built on the first async call and kept in the field, so later
        ' calls reuse it instead of allocating a new delegate each time.
        If (Me.Upload_ts_ctmOperationCompleted Is Nothing) Then
            Me.Upload_ts_ctmOperationCompleted = AddressOf Me.OnUpload_ts_ctmOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is later posted through the synchronization
        ' context current at this call, such as a UI thread.
        Me.InvokeAsync("Upload_ts_ctm", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_ctmOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_ctmOperationCompleted(ByVal arg As Object)
        ' Upload_ts_ctmCompletedEvent is the backing field VB generates for the event. When no
        ' handler is attached the completion data, including any error, is dropped without
        ' building event args.
        If (Not (Me.Upload_ts_ctmCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
            ' matches what the framework supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a handler must
            ' check Error and Cancelled before it uses the results.
            RaiseEvent Upload_ts_ctmCompleted(Me, New Upload_ts_ctmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_tsmenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_tsmenu(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String) As String
        ' Same argument layout as Upload_ts_ctm, still named ctmxml, but sent to the
        ' Upload_ts_tsmenu operation.
        Dim results() As Object = Me.Invoke("Upload_ts_tsmenu", New Object() {contype, ctmxml, apikey, authkey, storid, depid})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_tsmenuAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String)
        ' Forwards with a Nothing userState, exactly as the Upload_ts_ctm overload does.
        Me.Upload_ts_tsmenuAsync(contype, ctmxml, apikey, authkey, storid, depid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_tsmenuAsync(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal userState As Object)
        If (Me.Upload_ts_tsmenuOperationCompleted Is Nothing) Then
            Me.Upload_ts_tsmenuOperationCompleted = AddressOf Me.OnUpload_ts_tsmenuOperationCompleted
        End If
        ' Shares nothing with the Upload_ts_ctm path: it has its own delegate field and its own
        ' event.
        Me.InvokeAsync("Upload_ts_tsmenu", New Object() {contype, ctmxml, apikey, authkey, storid, depid}, Me.Upload_ts_tsmenuOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_tsmenuOperationCompleted(ByVal arg As Object)
        ' Raises only when a Upload_ts_tsmenuCompleted handler is attached; otherwise the result
        ' is discarded.
        If (Not (Me.Upload_ts_tsmenuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error, cancellation flag and userState are carried over from the framework's
            ' args unchanged.
            RaiseEvent Upload_ts_tsmenuCompleted(Me, New Upload_ts_tsmenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upload_ts_tststg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upload_ts_tststg(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String) As String
        ' Unlike the other two operations there is no xml argument, and cSqlcmd comes last.
        ' Keeping this array order is required for the server to bind each value to the right
        ' parameter.
        Dim results() As Object = Me.Invoke("Upload_ts_tststg", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_tststgAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String)
        ' Forwards with a Nothing userState, keeping the cSqlcmd-last order.
        Me.Upload_ts_tststgAsync(contype, apikey, authkey, storid, depid, cSqlcmd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Upload_ts_tststgAsync(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String, ByVal userState As Object)
        If (Me.Upload_ts_tststgOperationCompleted Is Nothing) Then
            Me.Upload_ts_tststgOperationCompleted = AddressOf Me.OnUpload_ts_tststgOperationCompleted
        End If
        ' The array order must match the blocking Upload_ts_tststg so both paths send identical
        ' requests.
        Me.InvokeAsync("Upload_ts_tststg", New Object() {contype, apikey, authkey, storid, depid, cSqlcmd}, Me.Upload_ts_tststgOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpload_ts_tststgOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no Upload_ts_tststgCompleted handler is attached.
        If (Not (Me.Upload_ts_tststgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the raw Results array wrapped in the tststg-specific args type,
            ' together with the error and cancellation state.
            RaiseEvent Upload_ts_tststgCompleted(Me, New Upload_ts_tststgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
