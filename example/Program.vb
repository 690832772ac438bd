' Calls the library as a point-of-sale program does, against the back end whose URL is the
' first argument, and prints each answer.
Module Program

    Sub Main(args As String())
        Dim url = args(0)
        Dim pos As New garteren.garteren
        Console.WriteLine("test_if_connect: " & pos.test_if_connect(url))
        Console.WriteLine("Upload_ts_ctm: " & pos.Upload_ts_ctm(1, "<ctm><code>01</code><name>Drinks</name></ctm>", "", "", "store1", "dep1", url))
        Console.WriteLine("Upload_ts_ctm: " & pos.Upload_ts_ctm(1, "<ctm><code>02</code><name>Noodles</name></ctm>", "", "", "store1", "dep1", url))
        Console.WriteLine("Download_ts_ctm: " & pos.Download_ts_ctm(1, "", "", "store1", "dep1", 10, "1", "", url))
        Console.WriteLine("Get_data_count: " & pos.Get_data_count(1, "SELECT * FROM records WHERE kind = 'ts_ctm' AND storid = 'store1'", "", "", "store1", "dep1", url))
    End Sub

End Module
