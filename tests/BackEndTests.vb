Imports System.Threading.Tasks
Imports garteren.alnoviowebapi
Imports Xunit

' Runs each job against the back end's stand-in (stubs/DpPosApi), which test.sh starts with
' the key pair below and whose address it hands on in DPPOSAPI_URL.
Public Class BackEndTests

    Const ApiKey As String = "test-apikey"
    Const AuthKey As String = "test-authkey"
    ''' <summary>
    ''' Holds Nothing when DPPOSAPI_URL is unset, so these tests depend on test.sh having set it.
    ''' </summary>
    ReadOnly url As String = Environment.GetEnvironmentVariable("DPPOSAPI_URL")
    ReadOnly pos As New Global.garteren.garteren

    Private Function Client() As DpPosApi
        Dim api As New DpPosApi
        api.Url = url
        Return api
    End Function

    ' Stands before the stand-in as a back end that is briefly unavailable: answers the first
    ' request with 503 and passes the second on to the stand-in.
    Private Function FlakyFront() As String
        ' Port 0 lets the system pick a free port; stopping the probe frees that number so the
        ' HttpListener below can claim it.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim front = "http://localhost:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add(front)
        listener.Start()
        ' Start has already run, so a request sent before this task reaches GetContext is queued
        ' rather than refused; the task serves exactly two requests, then stops the listener, so
        ' each address is good for one call that is retried once.
        Task.Run(Sub()
                     Dim first = listener.GetContext()
                     ' Tests that go through this front expect success, so the library must send
                     ' the same call again after this 503.
                     first.Response.StatusCode = 503
                     first.Response.Close()
                     Dim second = listener.GetContext()
                     Dim body As New IO.MemoryStream
                     second.Request.InputStream.CopyTo(body)
                     Using web As New Net.WebClient
                         web.Headers("Content-Type") = second.Request.ContentType
                         web.Headers("SOAPAction") = second.Request.Headers("SOAPAction")
                         Dim answer = web.UploadData(url, body.ToArray())
                         second.Response.ContentType = web.ResponseHeaders("Content-Type")
                         second.Response.KeepAlive = False ' else Mono's listener, stopping, writes into the open connection
                         second.Response.OutputStream.Write(answer, 0, answer.Length)
                     End Using
                     second.Response.Close()
                     listener.Stop()
                 End Sub)
        ' Neither listener checks the path; it only gives the address the same form as the proxy's
        ' default address.
        Return front & "DpPosApi.asmx"
    End Function

    <Fact>
    Public Sub ConnectsAndThrowsAfterRetryWhereNothingListens()
        Assert.Equal("OK", pos.test_if_connect(url))
        Assert.Equal("OK", pos.test_if_connect(FlakyFront()))
        ' Nothing is expected to listen on port 1, so the call should fail to connect and surface
        ' as an exception even after the retry.
        Assert.ThrowsAny(Of Exception)(Function() pos.test_if_connect("http://localhost:1/DpPosApi.asmx"))
    End Sub

    <Fact>
    Public Sub RestaurantDataGoesUpAndComesBackInBatches()
        ' Upload answers with the count of rows of that kind, store and department after the
        ' insert, so the second upload gives 2.
        Assert.Equal("1", pos.Upload_ts_ctm(1, "<ctm>first</ctm>", ApiKey, AuthKey, "ts-ctm", "d1", url))
        Assert.Equal("2", pos.Upload_ts_ctm(1, "<ctm>second</ctm>", ApiKey, AuthKey, "ts-ctm", "d1", url))
        ' everycount 1 and Looptime "2" become LIMIT 1 OFFSET (2-1)*1 = 1, the second row in id
        ' order, so "second" is present and "first" is not.
        Dim batch = pos.Download_ts_ctm(1, ApiKey, AuthKey, "ts-ctm", "d1", 1, "2", "", url)
        Assert.Contains("second", batch)
        Assert.DoesNotContain("first", batch)

        ' This upload passes through FlakyFront, so it succeeds only if the 503 is followed by a
        ' repeat.
        Assert.Equal("1", pos.Upload_ts_sales(1, "<sales>receipt-7</sales>", ApiKey, AuthKey, "ts-sales", "d1", FlakyFront()))
        ' The download's kind differs from the upload's; the row is found because the SQL given
        ' reads kind ts_sales directly.
        Assert.Contains("receipt-7", pos.Download_ts_opitem(1, ApiKey, AuthKey, "ts-sales", "d1",
            "SELECT payload FROM records WHERE kind = 'ts_sales' AND storid = 'ts-sales'", url))

        ' An upload with SQL runs it on the back end and answers with the changed-row count, which
        ' is 1 for a single INSERT.
        Assert.Equal("1", pos.Upload_ts_tststg(1, ApiKey, AuthKey, "ts-tststg", "d1",
            "INSERT INTO records(kind, storid, depid) VALUES ('ts_tststg', 'ts-tststg', 'd1')", url))
        ' chkpqty counts every row of the store and department regardless of kind.
        Assert.Equal("1", pos.chkpqty(1, ApiKey, AuthKey, "ts-tststg", "d1", url))
    End Sub

    <Fact>
    Public Sub RetailDownloadKeepsToTheWhereClause()
        pos.Upload_ps_goods(1, "<goods>soap</goods>", ApiKey, AuthKey, "ps-goods", "d1", url)
        pos.Upload_ps_goods(1, "<goods>brush</goods>", ApiKey, AuthKey, "ps-goods", "d1", url)
        ' The where clause is added in brackets to the store filter, so within the first batch of
        ' 10 only the brush row passes.
        Dim goods = pos.Download_ps_goods(1, ApiKey, AuthKey, "ps-goods", "d1", 10, "1", "payload LIKE '%brush%'", url)
        Assert.Contains("brush", goods)
        Assert.DoesNotContain("soap", goods)
    End Sub

    <Fact>
    Public Sub AndroidDataGoesUpAndComesBack()
        Dim api = Client()
        Assert.Equal("1", api.Upload_android_goods(1, "<goods>tablet</goods>", ApiKey, AuthKey, "android", "d1", "0"))
        ' The Android download has no batch arguments and returns every row of the kind, store and
        ' department.
        Assert.Contains("tablet", api.Download_android_goods(1, ApiKey, AuthKey, "android", "d1", "1", ""))
    End Sub

    <Fact>
    Public Sub RunsSqlOnTheBackEnd()
        Assert.Equal("3", pos.Send_sqlcmd(1, "INSERT INTO records(kind, storid, depid, payload) VALUES " &
            "('sql', 'sql', 'd1', 'alpha'), ('sql', 'sql', 'd1', 'beta'), ('sql', 'sql', 'd1', 'gamma')", ApiKey, AuthKey, "sql", "d1", url))
        Dim all = pos.Get_data_sqlcmd(1, ApiKey, AuthKey, "sql", "d1", "SELECT payload FROM records WHERE storid = 'sql'", url)
        Assert.Contains("alpha", all)
        Assert.Contains("gamma", all)
        ' Ordering by payload gives alpha, beta, gamma; with 2 per batch and Looptime "2" the
        ' query becomes LIMIT 2 OFFSET 2, which leaves only gamma.
        Dim secondBatch = pos.Get_data_sqlcmd1(1, ApiKey, AuthKey, "sql", "d1", "records", "payload", "storid = 'sql'", 2, "2", url)
        Assert.Contains("gamma", secondBatch)
        Assert.DoesNotContain("beta", secondBatch)
        Assert.Equal("3", pos.Get_data_count(1, "SELECT * FROM records WHERE storid = 'sql'", ApiKey, AuthKey, "sql", "d1", url))
        Assert.ThrowsAny(Of Exception)(Function() pos.Get_data_sqlcmd(1, ApiKey, AuthKey, "sql", "d1", "SELECT * FROM no_such_table", url))
    End Sub

    <Fact>
    Public Sub ChecksCountRowsAndKeys()
        pos.Upload_ps_ctm(1, "<ctm>one</ctm>", ApiKey, AuthKey, "chk", "d1", url)
        pos.Upload_ps_sup(1, "<sup>two</sup>", ApiKey, AuthKey, "chk", "d1", url)
        ' One ctm row plus one sup row gives 2, since the count ignores kind.
        Assert.Equal("2", pos.chkpqty(1, ApiKey, AuthKey, "chk", "d1", url))
        Assert.Equal("1", Client().chkApikey(1, ApiKey, AuthKey, "chk", "d1"))
        Assert.Equal("0", Client().chkApikey(1, ApiKey, "other", "chk", "d1"))
    End Sub

    ''' <summary>
    ''' The timeout turns a Completed event that never comes into a failure rather than a hang.
    ''' </summary>
    <Fact(Timeout:=30000)>
    Public Async Function AsynchronousDownloadCompletesOrIsCancelled() As Task
        Client().Upload_ts_ctm(1, "<ctm>async</ctm>", ApiKey, AuthKey, "async", "d1")
        Dim api = Client()
        ' The Completed event is bridged to a task so the test can await it; TrySetResult
        ' tolerates a second raise.
        Dim done As New TaskCompletionSource(Of Download_ts_ctmCompletedEventArgs)
        AddHandler api.Download_ts_ctmCompleted, Sub(sender, e) done.TrySetResult(e)
        api.Download_ts_ctmAsync(1, ApiKey, AuthKey, "async", "d1", 10, "1", "")
        Assert.Contains("async", (Await done.Task).Result)

        Dim cancelled As New TaskCompletionSource(Of Download_ts_ctmCompletedEventArgs)
        ' A second client keeps this call and its handler apart from the first download.
        Dim other = Client()
        AddHandler other.Download_ts_ctmCompleted, Sub(sender, e) cancelled.TrySetResult(e)
        Dim userState As New Object
        other.Download_ts_ctmAsync(1, ApiKey, AuthKey, "async", "d1", 10, "1", "", userState)
        ' CancelAsync cancels the pending call registered under the same userState object, and
        ' Completed then reports Cancelled with that state.
        other.CancelAsync(userState)
        Dim outcome = Await cancelled.Task
        Assert.True(outcome.Cancelled)
        Assert.Same(userState, outcome.UserState)
    End Function

End Class
