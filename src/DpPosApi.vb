' A SOAP client proxy over SoapHttpClientProtocol for a remote service bound as "DpPosApiSoap",
' offering upload and download operations plus a handful of query and check operations. One
' SendOrPostCallback field per operation holds that call's asynchronous completion hook, and
' matching public events let callers subscribe to results. The constructor takes the endpoint from
' application settings and decides whether default credentials apply. The shadowed Url and
' UseDefaultCredentials properties share a private flag, so that default credentials switched on
' automatically for a local file-system endpoint are switched off again when the endpoint moves
' elsewhere, unless the caller chose credentials.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="DpPosApiSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class DpPosApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each SendOrPostCallback field below is tied to exactly one remote operation, named by it,
    ''' and is meant to deliver that operation's asynchronous completion. None is assigned in the
    ''' constructor, so each starts as Nothing.
    ''' </summary>
    Private Upload_ts_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_tsmenuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_tststgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_tsfsetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_tasteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_flavorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_salesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ts_posschOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Download-side counterparts of the upload callbacks; some tables, such as the "i" and "T"
    ''' prefixed variants, exist only in this direction.
    ''' </summary>
    Private Download_ts_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_tsmenuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_tsmenuiOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_tststgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_tsfsetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_tasteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_flavorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_flavoriOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_toutpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_TopitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ts_CtmpointOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback fields for the second family of upload operations, prefixed ps rather than ts.
    ''' </summary>
    Private Upload_ps_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_salesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_goodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_posschOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_stnoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_promoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_supOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_sgoodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_sgitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_inpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_ipitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_tsclasslogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_ps_adpointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_inpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_ipitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_sgoodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_sgitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_goodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_supOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_posschOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_stockOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_salesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_promoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_ps_CtmpointOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback fields for the android-prefixed upload and download operations, including a second
    ''' opitem upload variant.
    ''' </summary>
    Private Upload_android_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_android_goodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_android_supOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_android_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_android_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Upload_android_opitem1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_android_ctmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_android_goodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_android_supOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_android_outpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Download_android_opitemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback fields for operations that are not table transfers: data counts, command execution,
    ''' quantity checks, key checking and a connection test.
    ''' </summary>
    Private Get_data_countOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Send_sqlcmdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_data_sqlcmdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_data_sqlcmd1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private chkqtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private chkbqtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private chkpqtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private chkApikeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_if_connectOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True when the caller chose the credential setting, or when the constructor saw a non-local
    ''' endpoint. False only after the constructor itself enabled default credentials for a local
    ''' file-system URL, which lets the Url setter undo that choice later.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' The endpoint comes from a strongly typed application setting, so it can be changed
        ' through configuration rather than in code.
        Me.Url = My.MySettings.Default.garteren_alnoviowebapi_DpPosApi
        ' Assigning Me.Url above already ran the shadowed setter, but with the base URL still
        ' unset. The credential decision is therefore made here, from the configured value.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' Marked as not explicit, so a later move to a non-local URL resets this automatic
            ' choice.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the flag is set true, so the Url setter's reset condition
            ' can never hold for this instance afterwards.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides rather than overrides the base property. Code holding this object through a
    ''' SoapHttpClientProtocol reference reaches the base Url and skips the credential bookkeeping.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' The check reads the current MyBase.Url before the new value is stored, which is why
            ' it precedes the assignment. Example: built with a local file-system URL, so
            ' credentials are on and the flag is false; setting Url to a remote address makes all
            ' three conditions true, and credentials are turned off.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes through MyBase so the shadowed setter does not run and mark the flag as
                ' explicit.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed so every assignment made through this class also records that the caller decided
    ''' the credential setting.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any assignment counts, even one that repeats the current value. From then on the Url
            ' setter leaves credentials alone.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each completion event is named after one operation and typed by its own handler delegate, so
    ''' subscribers attach per operation rather than to one shared event.
    ''' </summary>
    Public Event Upload_ts_ctmCompleted As Upload_ts_ctmCompletedEventHandler
    
    Public Event Upload_ts_tsmenuCompleted As Upload_ts_tsmenuCompletedEventHandler
    
    Public Event Upload_ts_tststgCompleted As Upload_ts_tststgCompletedEventHandler
    
    Public Event Upload_ts_tsfsetCompleted As Upload_ts_tsfsetCompletedEventHandler
    
    Public Event Upload_ts_tasteCompleted As Upload_ts_tasteCompletedEventHandler
    
    Public Event Upload_ts_flavorCompleted As Upload_ts_flavorCompletedEventHandler
    
    Public Event Upload_ts_outpCompleted As Upload_ts_outpCompletedEventHandler
    
    Public Event Upload_ts_opitemCompleted As Upload_ts_opitemCompletedEventHandler
    
    Public Event Upload_ts_salesCompleted As Upload_ts_salesCompletedEventHandler
    
End Class
