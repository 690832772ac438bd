Imports garteren.alnoviowebapi
Imports Xunit

Public Class CodeStringTests

    <Fact>
    Public Sub SplitsCodeStringOnHash()
        Dim pos As New Global.garteren.garteren
        ' Items are split on # and trimmed, and positions count from 1, so item 2 of "A1# B2 #C3"
        ' is B2.
        Assert.Equal("B2", pos.return_items("A1# B2 #C3", 2))
        Assert.Equal("3", pos.return_items_count("A1# B2 #C3", 1))
        Assert.Equal("dll 註冊成功", pos.showmsg())
    End Sub

End Class

Public Class ClientAddressTests

    <Fact>
    Public Sub TakesUrlFromSettingWithDefaultCredentials()
        Dim client As New DpPosApi
        ' With no address set, the client uses the localhost default with default credentials on.
        Assert.Equal("http://localhost:8080/DpPosApi.asmx", client.Url)
        Assert.True(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub RemoteUrlTurnsDefaultCredentialsOff()
        Dim client As New DpPosApi
        client.Url = "http://backend.invalid/DpPosApi.asmx"
        ' A non-local address turns default credentials off, unless they were set by hand first,
        ' as the next test shows.
        Assert.False(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub CredentialsSetByHandSurviveRemoteUrl()
        Dim client As New DpPosApi
        client.UseDefaultCredentials = True
        client.Url = "http://backend.invalid/DpPosApi.asmx"
        Assert.True(client.UseDefaultCredentials)
    End Sub

End Class
