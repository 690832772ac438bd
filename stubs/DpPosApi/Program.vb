' Stands in for the DpPosApi back-end web service, which can't be had here: a plain local program
' that answers the SOAP 1.1 calls of garteren.alnoviowebapi.DpPosApi from one SQLite table.
' Arguments: port (8080), database file (DpPosApi.db), then the apikey and authkey that chkApikey
' accepts (with none given, it accepts none).
Imports System.IO
Imports System.Net
Imports System.Xml.Linq
Imports Mono.Data.Sqlite

''' <summary>
''' Reads each HTTP request as a SOAP envelope, takes the first element inside Body as the
''' operation, and answers with an element named after it plus Response that wraps a Result. If
''' Answer throws, the reply is a fault with status 500 instead. Answer chooses a case from the
''' operation name and its child elements, looking arguments up by local name and ignoring case. For
''' Upload_ and Download_ names, the text after the first underscore becomes the row kind. Every
''' call shares the one open SQLite connection, and rows come back as DataTable XML.
''' </summary>
Module Program

    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    ReadOnly PayloadNames As String() = {"ctmxml", "salesxml", "xmlstr"}
    Dim connection As SqliteConnection
    Dim keyPair As String()

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "8080")
        connection = New SqliteConnection("Data Source=" & If(args.Length > 1, args(1), "DpPosApi.db"))
        connection.Open()
        Execute("CREATE TABLE IF NOT EXISTS records(id INTEGER PRIMARY KEY, kind, storid, depid, contype, payload)")
        keyPair = args.Skip(2).ToArray()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("DpPosApi stand-in listening on http://localhost:" & port & "/")
        Do
            Dim context = listener.GetContext()
            Try
                Respond(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    ' Answers one request with the operation's XResponse, or with a SOAP fault (HTTP 500).
    Sub Respond(context As HttpListenerContext)
        Dim reply As XElement
        Try
            Dim operation = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
            Dim name = operation.Name.LocalName
            reply = New XElement(Tempuri + (name & "Response"), New XElement(Tempuri + (name & "Result"), Answer(operation)))
        Catch ex As Exception
            context.Response.StatusCode = 500
            reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
        End Try
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", reply))
        Dim body = Text.Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

    Function Answer(operation As XElement) As String
        Dim name = operation.Name.LocalName
        Dim find = Function(key As String) operation.Elements().FirstOrDefault(
            Function(e) String.Equals(e.Name.LocalName, key, StringComparison.OrdinalIgnoreCase))
        Dim arg = Function(key As String) If(find(key)?.Value, "")
        Dim kind = If(name.StartsWith("Upload_") OrElse name.StartsWith("Download_"), name.Substring(name.IndexOf("_"c) + 1), name)
        Dim storid = arg("storid"), depid = arg("depid"), pwhere = arg("pwhere")
        Dim hasCommand = find("cSqlcmd") IsNot Nothing
        Dim payload = operation.Elements().FirstOrDefault(Function(e) PayloadNames.Contains(e.Name.LocalName))
        Dim ofStore = "SELECT * FROM records WHERE kind = @p0 AND storid = @p1 AND depid = @p2" & If(pwhere = "", "", " AND (" & pwhere & ")") & " ORDER BY id"
        Select Case True
            Case name = "test_if_connect"
                Return "OK"
            Case name = "chkApikey"
                Return If(keyPair.Length = 2 AndAlso arg("apikey") = keyPair(0) AndAlso arg("authkey") = keyPair(1), "1", "0")
            Case name = "chkqty", name = "chkbqty", name = "chkpqty"
                Return Query("SELECT id FROM records WHERE storid = @p0 AND depid = @p1", name, storid, depid).Rows.Count.ToString()
            Case name = "Get_data_count"
                Return Query(arg("SQLcmd"), name).Rows.Count.ToString()
            Case name = "Get_data_sqlcmd1"
                Dim everycount = CInt(arg("everycount"))
                Return ToXml(Query("SELECT * FROM " & arg("ptable") & If(pwhere = "", "", " WHERE " & pwhere) & " ORDER BY " & arg("pmainkey") & " LIMIT @p0 OFFSET @p1",
                                   arg("ptable"), everycount, (CInt(arg("Looptime")) - 1) * everycount))
            Case hasCommand AndAlso (name = "Get_data_sqlcmd" OrElse name.StartsWith("Download_"))
                Return ToXml(Query(arg("cSqlcmd"), kind))
            Case hasCommand AndAlso (name = "Send_sqlcmd" OrElse name.StartsWith("Upload_"))
                Return Execute(arg("cSqlcmd")).ToString()
            Case payload IsNot Nothing AndAlso name.StartsWith("Upload_")
                Execute("INSERT INTO records(kind, storid, depid, contype, payload) VALUES (@p0, @p1, @p2, @p3, @p4)", kind, storid, depid, arg("contype"), payload.Value)
                Return Query(ofStore, kind, kind, storid, depid).Rows.Count.ToString()
            Case name.StartsWith("Download_android_")
                Return ToXml(Query(ofStore, kind, kind, storid, depid))
            Case name.StartsWith("Download_") AndAlso arg("everycount") <> ""
                Dim everycount = CInt(arg("everycount"))
                Return ToXml(Query(ofStore & " LIMIT @p3 OFFSET @p4", kind, kind, storid, depid, everycount, (CInt(arg("Looptime")) - 1) * everycount))
        End Select
        Throw New InvalidOperationException("Unknown operation " & name)
    End Function

    Function Command(sql As String, values As Object()) As SqliteCommand
        Dim sqlCommand As New SqliteCommand(sql, connection)
        For i = 0 To values.Length - 1
            sqlCommand.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return sqlCommand
    End Function

    Function Execute(sql As String, ParamArray values As Object()) As Integer
        Using sqlCommand = Command(sql, values)
            Return sqlCommand.ExecuteNonQuery()
        End Using
    End Function

    Function Query(sql As String, tableName As String, ParamArray values As Object()) As DataTable
        Dim table As New DataTable(tableName)
        Using sqlCommand = Command(sql, values), reader = sqlCommand.ExecuteReader()
            table.Load(reader)
        End Using
        Return table
    End Function

    Function ToXml(table As DataTable) As String
        Using writer As New StringWriter
            table.WriteXml(writer)
            Return writer.ToString()
        End Using
    End Function

End Module
