Imports garteren.alnoviowebapi

Namespace Global.garteren
''' <summary>
''' Wraps the DpPosApi web-service operations as plain methods. The class has no fields, so each
''' call stands alone, and the endpoint is chosen per call by the webserviceurl argument instead of
''' being stored on the instance.
''' </summary>
Public Class garteren

    ''' <summary>
    ''' Returns a fixed message without contacting the service. A caller can use it to confirm the
    ''' component loaded and its methods can be invoked before any network work is attempted.
    ''' </summary>
    Public Function showmsg() As String
        Return "dll 註冊成功"
    End Function

    '上传商品分类base64
    Function Upload_ts_ctm(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' A new client is built on each call and dropped at the end, so concurrent callers never
        ' share a client or its URL. Every service method below repeats the same steps: create the
        ' client, set Url, make the call, and retry once.
        Dim api As New alnoviowebapi.DpPosApi

        ' The URL is assigned before any call so the request goes to the caller's endpoint. An
        ' empty or malformed address does not fail here; it surfaces as an exception from the call
        ' that follows.
        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            ' The arguments are forwarded in the order they arrive, and webserviceurl is used only
            ' locally and never sent. The reply string comes back unparsed, so deciding whether it
            ' means success or failure is left to the caller.
            strresult = api.Upload_ts_ctm(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            ' Any exception from the first attempt leads to exactly one more identical call on the
            ' same client. If that also throws, the exception leaves this method, so the caller
            ' sees at most two attempts and must handle the second failure. The payload is resent
            ' unchanged, so the service may receive the same upload twice when the first attempt
            ' reached it but its reply was lost.
            strresult = api.Upload_ts_ctm(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        ' Holds the reply from whichever attempt returned; a failed first attempt leaves nothing
        ' in the result.
        Return strresult

    End Function

    '上传商品主档base64
    Function Upload_ts_tsmenu(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Follows the same pattern as the category upload. ctmxml is passed through untouched as
        ' the second service argument, so any encoding of its content must be done by the caller
        ' beforehand.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_tsmenu(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_tsmenu(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    ''' <summary>
    ''' Unlike the other uploads, this one takes cSqlcmd instead of ctmxml, declares it after depid,
    ''' and forwards it last. All of these parameters are strings, so a swapped order would still
    ''' compile and would only show up as a wrong request.
    ''' </summary>
    Function Upload_ts_tststg(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                          ByVal storid As String, ByVal depid As String, ByVal cSqlcmd As String, ByVal webserviceurl As String) As String
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_tststg(contype, apikey, authkey, storid, depid, cSqlcmd)

        Catch ex As Exception

            ' Retries once with the identical command text; a second exception propagates to the
            ' caller.
            strresult = api.Upload_ts_tststg(contype, apikey, authkey, storid, depid, cSqlcmd)

        End Try

        Return strresult
    End Function

    '上传口味主档base64
    Function Upload_ts_taste(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same create, call and retry-once flow as the uploads above; only the service
        ' operation differs.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_taste(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_taste(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传辅助主档base64
    Function Upload_ts_flavor(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape: contype, ctmxml, apikey, authkey, storid and depid are
        ' forwarded in declaration order.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_flavor(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_flavor(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传出餐表主档base64
    Function Upload_ts_outp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; the reply is returned as-is without checking its content.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_outp(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_outp(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传出餐明细base64
    Function Upload_ts_opitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; nothing here ties this call to the header upload above, so
        ' any pairing between them is up to the caller.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_opitem(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_opitem(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传销售nolog
    Function Upload_ts_sales(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; if the first attempt fails, the service may see this sales
        ' payload a second time.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_sales(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_sales(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传销售Log
    Function Upload_ts_possch(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape as the sales upload but calls the log operation.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ts_possch(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ts_possch(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '下载商品分类base64
    Function Download_ts_ctm(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' This download takes everycount as an Integer plus the Looptime and pwhere strings,
        ' forwarded verbatim after depid in that order. The wrapper itself makes one request, so
        ' any repetition over several requests has to be driven by the caller.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_ctm(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_ctm(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载商品主档base64
    Function Download_ts_tsmenu(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Has the same signature and forwarding as the category download; only the service
        ' operation differs.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_tsmenu(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_tsmenu(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载商品image
    Function Download_ts_tsmenui(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' This download takes one cSQLcmd string instead of the everycount, Looptime and pwhere
        ' trio, and passes it last. The result is the raw reply string.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_tsmenui(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_tsmenui(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function
    '下载库存资料1
    Function Download_ts_tststg(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form: the command text is passed last, after depid, exactly as
        ' received.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_tststg(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_tststg(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function

    '下载商品分店设定资料
    Function Download_ts_tsfset(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form and the same retry-once behaviour; a second failure is thrown to
        ' the caller.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_tsfset(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_tsfset(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function

    '下载口味主档base64
    Function Download_ts_taste(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, forwarded in declaration order.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_taste(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_taste(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载辅助主档base64
    Function Download_ts_flavor(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form; everycount stays an Integer all the way
        ' to the service.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_flavor(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_flavor(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载辅助image base64
    Function Download_ts_flavori(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form, passed last to the service.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_flavori(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_flavori(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function

    '下载出餐主档base64
    Function Download_ts_outp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, with the same single retry.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_outp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_outp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载出餐明细base64
    Function Download_ts_opitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form; the wrapper builds no query of its own, so the caller supplies
        ' the full command text.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_opitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_opitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function

    '下载堂吃主档base64
    Function Download_ts_toutp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, forwarded unchanged.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_toutp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ts_toutp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下载堂吃明细base64
    Function Download_ts_topitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form. The service member is written as Download_ts_Topitem, but Visual
        ' Basic resolves member names without regard to case, so it binds to the same operation
        ' however it is capitalised.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_Topitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_Topitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function

    '---ts-----end---

    Function Download_ts_Ctmpoint(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                         ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form, with the command text passed last after the store and department
        ' identifiers.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ts_Ctmpoint(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ts_Ctmpoint(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult

    End Function

    '---ps------begin-----

    Function Upload_ps_ctm(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String
        ' Uses the same upload shape as the ts uploads: ctmxml is the second service argument,
        ' followed by the keys and identifiers.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_ctm(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_ctm(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Uses the same upload shape; the reply string is returned unparsed.
    ''' </summary>
    Function Upload_ps_sales(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_sales(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_sales(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Uses the same upload shape and the single retry on any exception.
    ''' </summary>
    Function Upload_ps_goods(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_goods(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_goods(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult
    End Function

    '上传销售Log
    Function Upload_ps_possch(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape as the other log upload, calling the ps operation instead.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_possch(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_possch(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传盘点表
    Function Upload_ps_stno(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; the payload is resent unchanged if the first attempt throws.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_stno(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_stno(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '促銷
    Function Upload_ps_promo(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape, forwarded in declaration order.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_promo(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_promo(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function

    '上传供应商資料base64
    Function Upload_ps_sup(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; a second failure is not caught and reaches the caller.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_sup(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_sup(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传採购入庫主檔base64
    Function Upload_ps_outp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; this wrapper does not enforce any order between this header
        ' upload and the detail upload below.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_outp(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_outp(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传採购入庫明细base64
    Function Upload_ps_opitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape for the detail rows.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_opitem(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_opitem(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传調貨出庫主檔base64
    Function Upload_ps_sgoods(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape, with only the service operation changed.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_sgoods(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_sgoods(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传調貨出庫明細base64
    Function Upload_ps_sgitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape for the detail rows of the previous operation.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_sgitem(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_sgitem(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传調貨入庫主檔base64
    Function Upload_ps_inp(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape, forwarded in declaration order.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_inp(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_inp(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传調貨入庫明細資料base64
    Function Upload_ps_ipitem(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape, with the same single retry.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_ipitem(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_ipitem(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传報表Tsclasslog 汇总
    Function Upload_ps_tsclasslog(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; the reply is handed back as the service returns it.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_tsclasslog(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_tsclasslog(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '上传上盘点日志资料base64
    Function Upload_ps_adpoint(ByVal contype As Integer, ByVal ctmxml As String, ByVal apikey As String, ByVal authkey As String,
                              ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        ' Uses the same upload shape; both attempts use the same client and the same arguments.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Upload_ps_adpoint(contype, ctmxml, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.Upload_ps_adpoint(contype, ctmxml, apikey, authkey, storid, depid)

        End Try

        Return strresult

    End Function
    '下载採购入库主档
    Function Download_ps_outp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere download form, with pwhere forwarded last.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_outp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_outp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function
    '下载採购入库明细
    Function Download_ps_opitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd download form, with the command passed last.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_opitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ps_opitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function
    '下载調貨入库主档
    Function Download_ps_inp(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                         ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form; the header is split across two lines but
        ' the forwarding order matches the other downloads.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_inp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_inp(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult

    End Function
    '下載調貨入库明细
    Function Download_ps_ipitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                        ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form, passed after depid.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_ipitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ps_ipitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult

    End Function
    '下载調貨出库主档
    Function Download_ps_sgoods(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, forwarded unchanged.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_sgoods(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_sgoods(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function
    '下載調貨出库明细
    Function Download_ps_sgitem(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                         ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form, with the same retry-once behaviour.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_sgitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ps_sgitem(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult
    End Function
    '下载客户资料
    Function Download_ps_ctm(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form; the wrapper makes a single request.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_ctm(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_ctm(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult

    End Function
    '下載商品資料
    Function Download_ps_goods(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form; the raw reply string is returned.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_goods(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_goods(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult

    End Function
    '下載供应商資料
    Function Download_ps_sup(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, forwarded in declaration order.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_sup(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_sup(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult

    End Function
    '下載銷售日志
    Function Download_ps_possch(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form; a second exception propagates to the
        ' caller.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_possch(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_possch(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function

    '下載庫存資料
    Function Download_ps_stock(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, with only the service operation
        ' differing.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_stock(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_stock(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function
    '下載銷售nology本
    Function Download_ps_sales(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, forwarded unchanged.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_sales(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_sales(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function
    '下載促銷資料
    Function Download_ps_promo(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal everycount As Integer, ByVal Looptime As String, ByVal pwhere As String, ByVal webserviceurl As String) As String
        ' Uses the everycount, Looptime and pwhere form, with the same single retry.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_promo(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        Catch ex As Exception

            strresult = api.Download_ps_promo(contype, apikey, authkey, storid, depid, everycount, Looptime, pwhere)

        End Try

        Return strresult
    End Function
    '下載客户点数资料
    Function Download_ps_Ctmpoint(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String,
                         ByVal storid As String, ByVal depid As String, ByVal cSQLcmd As String, ByVal webserviceurl As String) As String
        ' Uses the cSQLcmd form, matching the ts customer-point download except for the service
        ' operation.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Download_ps_Ctmpoint(contype, apikey, authkey, storid, depid, cSQLcmd)

        Catch ex As Exception

            strresult = api.Download_ps_Ctmpoint(contype, apikey, authkey, storid, depid, cSQLcmd)

        End Try

        Return strresult

    End Function

    ''---ps------end-----

    Function Get_data_count(ByVal contype As Integer, ByVal SQLcmd As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String
        ' SQLcmd is declared second and sent second, before the keys. Send_sqlcmd and
        ' Get_data_sqlcmd instead send their command last. The count comes back as a string, not a
        ' number, so the caller must convert it.
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Get_data_count(contype, SQLcmd, apikey, authkey, storid, depid)
        Catch ex As Exception
            strresult = api.Get_data_count(contype, SQLcmd, apikey, authkey, storid, depid)
        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' cSqlcmd is the second parameter here, but the service call passes it last. The order callers
    ''' use and the order the service receives differ, so keep both in mind when editing either
    ''' side.
    ''' </summary>
    Function Send_sqlcmd(ByVal contype As Integer, ByVal cSqlcmd As String, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String, ByVal webserviceurl As String) As String

        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Send_sqlcmd(contype, apikey, authkey, storid, depid, cSqlcmd)

        Catch ex As Exception

            ' Retries the same command once, so a statement that ran on the server before the
            ' first failure may be executed again.
            strresult = api.Send_sqlcmd(contype, apikey, authkey, storid, depid, cSqlcmd)
        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Forwards ptable, pmainkey, pwhere, everycount and Looptime in that order. Here pwhere comes
    ''' before everycount and Looptime, while the Download methods put pwhere after them.
    ''' </summary>
    Function Get_data_sqlcmd1(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String,
             ByVal depid As String, ByVal ptable As String, ByVal pmainkey As String, ByVal pwhere As String, ByVal everycount As Integer,
             ByVal Looptime As String, ByVal webserviceurl As String) As String

        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Get_data_sqlcmd1(contype, apikey, authkey, storid, depid, ptable, pmainkey, pwhere, everycount, Looptime)

        Catch ex As Exception

            strresult = api.Get_data_sqlcmd1(contype, apikey, authkey, storid, depid, ptable, pmainkey, pwhere, everycount, Looptime)

        End Try

        Return strresult


    End Function

    ''' <summary>
    ''' Uses the cSQLcmd form like the downloads: the command text is declared after depid and
    ''' forwarded last.
    ''' </summary>
    Function Get_data_sqlcmd(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String,
                            ByVal cSqlcmd As String, ByVal webserviceurl As String) As String
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.Get_data_sqlcmd(contype, apikey, authkey, storid, depid, cSqlcmd)

        Catch ex As Exception

            strresult = api.Get_data_sqlcmd(contype, apikey, authkey, storid, depid, cSqlcmd)

        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Sends only contype and the four key and identifier strings, with no payload. The reply
    ''' string is returned for the caller to interpret.
    ''' </summary>
    Function chkpqty(ByVal contype As Integer, ByVal apikey As String, ByVal authkey As String, ByVal storid As String, ByVal depid As String,
                            ByVal webserviceurl As String) As String
        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.chkpqty(contype, apikey, authkey, storid, depid)

        Catch ex As Exception

            strresult = api.chkpqty(contype, apikey, authkey, storid, depid)

        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Takes only the endpoint. If both attempts fail, the method throws rather than returning a
    ''' failure string, so a caller probing connectivity needs its own Try around it.
    ''' </summary>
    Function test_if_connect(ByVal webserviceurl As String) As String

        Dim api As New alnoviowebapi.DpPosApi

        api.Url = webserviceurl

        Dim strresult As String = ""
        Try

            strresult = api.test_if_connect()

        Catch ex As Exception

            strresult = api.test_if_connect()

        End Try

        Return strresult
    End Function

    ''' <summary>
    ''' Splits a '#'-separated string and returns the field at 1-based position ncount, with
    ''' surrounding spaces removed.
    ''' </summary>
    Function return_items(ByVal cQrcodestr As String, ByVal ncount As Integer) As String
        Dim cArrqrcode() As String
        Dim strresult As String = ""
        ' Split keeps empty fields, so "A##C" yields three fields, the middle one empty. An empty
        ' input yields one empty field, and a Nothing input fails here with a
        ' NullReferenceException.
        cArrqrcode = cQrcodestr.Split("#"c)

        ' ncount is converted to a 0-based index. For "A# B #C" with ncount 2, index 1 holds " B
        ' ", and Trim returns "B". An ncount of 0, or one greater than the number of fields,
        ' throws IndexOutOfRangeException.
        strresult = cArrqrcode(ncount - 1).Trim

        Return strresult

    End Function

    ''' <summary>
    ''' Counts the fields return_items can address, so a caller can check a position before asking
    ''' for it.
    ''' </summary>
    Function return_items_count(ByVal cQrcodestr As String, ByVal ncount As Integer) As String
        Dim cArrqrcode() As String
        Dim strresult As String = ""
        cArrqrcode = cQrcodestr.Split("#"c)

        ' The field count is returned as text. "A#B#C" gives "3", "A#B#" also gives "3" because
        ' the trailing empty field counts, and an empty string gives "1".
        strresult = cArrqrcode.Length.ToString

        Return strresult

    End Function

End Class
End Namespace
